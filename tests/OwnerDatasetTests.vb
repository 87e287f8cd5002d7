Imports TALMEBEX.Services.VendorManagement.Datasets
Imports TALMEBEX.Services.VendorManagement.Datasets.OwnerDatasetTableAdapters

''' <summary>
''' Every test class in the "Database" collection shares the one DatabaseFixture server, so xUnit
''' runs these classes one at a time. Each test calls Reset first, so rows written by another test
''' never carry over.
''' </summary>
<Collection("Database")>
Public Class OwnerDatasetTests
    ''' <summary>
    ''' Alpha is an owner ID that the Owners.sql data must contain, since tests look it up and
    ''' attach rows to it. NewId is absent from that data. Tests insert under it and then expect its
    ''' count to return to zero.
    ''' </summary>
    Private Const Alpha As String = "00000000-0000-0000-0000-000000000001"
    Private Const NewId As String = "0E000000-0000-0000-0000-000000000001"
    Private ReadOnly fixture As DatabaseFixture
    ''' <summary>
    ''' The staff and stamp values fill the insert and modify audit columns of every row these tests
    ''' add.
    ''' </summary>
    Private ReadOnly staff As New Guid("FF000000-0000-0000-0000-000000000001")
    Private ReadOnly stamp As New Date(2021, 3, 4, 5, 6, 7)

    Public Sub New(fixture As DatabaseFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row as a string. If nothing matched, Rows(0) throws,
    ''' and a NULL value makes CStr throw, so a missing row fails the test instead of yielding
    ''' Nothing.
    ''' </summary>
    Private Function Scalar(sql As String) As String
        Return CStr(fixture.Query(sql).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Counts rows whose ID equals the given value. The table name is bracketed, so it is read as
    ''' an identifier.
    ''' </summary>
    Private Function Count(table As String, id As String) As Integer
        Return fixture.Query($"SELECT ID FROM [{table}] WHERE ID = '{id}'").Rows.Count
    End Function

    <Fact>
    Public Sub GetOwnerDatasetLoadsAddressesOfTheCodeTypeChainsAndVendorsWithoutChain()
        fixture.Reset("Owners.sql")
        ' The code-type argument is passed straight through. The assertions below expect both
        ' seeded owners and their related rows.
        Dim ds = New OwnerDataset().GetOwnerDataset("OwnerAddressType")

        Assert.Equal(2, ds.VendorOwner.Count)
        Dim owner = ds.VendorOwner.FindByID(New Guid(Alpha))
        ' Address codes are sorted before comparing, so the order of the child rows does not
        ' matter.
        Assert.Equal({"MAIL", "PHYS"}, owner.GetOwnerAddressRows().Select(Function(a) a.AddressTypeCd).OrderBy(Function(c) c))
        Assert.Equal(2, ds.OwnerAddress.Count)
        Assert.Equal("Lee", owner.GetOwnerContactRows().Single().LastName)

        ' Sorting by name makes index 0 and index 1 deterministic. The first chain has two vendors
        ' and a street line. The second has zero vendors and a NULL street.
        Dim chains = owner.GetOwnerChainListRows().OrderBy(Function(c) c.Name).ToArray()
        Assert.Equal(2, ds.OwnerChainList.Count)
        Assert.Equal({"Alpha North", "Alpha South"}, chains.Select(Function(c) c.Name))
        Assert.Equal({2, 0}, chains.Select(Function(c) c.VendorCount))
        Assert.Equal("5 Oak St", chains(0).StreetAddrLine1)
        ' A NULL column is checked with IsStreetAddrLine1Null, because reading the typed property
        ' of a NULL column in a typed dataset throws.
        Assert.True(chains(1).IsStreetAddrLine1Null())

        ' OwnerVendorList holds vendors of both owners, but only one vendor belongs to Alpha.
        ' Single throws if the relation yields more than one.
        Assert.Equal({"Alpha Corner", "Beta Shop"}, ds.OwnerVendorList.Select(Function(v) v.StoreName).OrderBy(Function(n) n))
        Dim vendor = owner.GetOwnerVendorListRows().Single()
        Assert.Equal({"9 Elm St", "Active", "ACH1"}, {vendor.StreetAddrLine1, vendor.StatusCodeDc, vendor.ACHDataCd})
        ' 12S is a Short literal, so both sides of the comparison have the same type.
        Assert.Equal(12S, vendor.FFLocalAgencyID)
        Assert.Equal(2, vendor.GetVendorAddressRows().Length)
    End Sub

    <Fact>
    Public Sub SaveOwnerDatasetInsertsChangesAndDeletesAnOwnerWithAddressAndContact()
        fixture.Reset("Owners.sql")
        Dim ds As New OwnerDataset()
        ' Arguments follow the table's column order, and Nothing leaves an optional column empty.
        ' The address and contact take the owner row itself, which links them through the dataset
        ' relation.
        Dim owner = ds.VendorOwner.AddVendorOwnerRow(New Guid(NewId), "Gamma Grocers", Nothing, "CORP", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "A", staff, stamp, staff, stamp, Nothing)
        Dim address = ds.OwnerAddress.AddOwnerAddressRow(Guid.NewGuid(), owner, "MAIL", "7 Pine St", Nothing, Nothing, Nothing, Nothing, "Bend", "OR", "97701", Nothing, Nothing, staff, stamp, staff, stamp)
        Dim contact = ds.OwnerContact.AddOwnerContactRow(Guid.NewGuid(), owner, "Gus", "Gray", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp)
        ' One save is expected to write all three added rows. Each is then read back with plain
        ' SQL through the fixture.
        ds.SaveOwnerDataset()
        Assert.Equal("Gamma Grocers", Scalar($"SELECT Name FROM VendorOwner WHERE ID = '{NewId}'"))
        Assert.Equal("7 Pine St", Scalar($"SELECT StreetAddrLine1 FROM OwnerAddress WHERE VOwn_ID = '{NewId}'"))
        Assert.Equal("Gray", Scalar($"SELECT LastName FROM OwnerContact WHERE VOwn_id = '{NewId}'"))

        owner.Name = "Gamma Market"
        ' Only the name changed, so this second save is expected to issue an update of that one
        ' owner.
        ds.SaveOwnerDataset()
        Assert.Equal("Gamma Market", Scalar($"SELECT Name FROM VendorOwner WHERE ID = '{NewId}'"))

        ' Children are marked deleted before their owner, and a single save then removes all
        ' three. The final count confirms the two seeded owners are left alone.
        contact.Delete()
        address.Delete()
        owner.Delete()
        ds.SaveOwnerDataset()
        Assert.Equal(0, Count("VendorOwner", NewId))
        Assert.Equal(0, fixture.Query($"SELECT ID FROM OwnerAddress WHERE VOwn_ID = '{NewId}'").Rows.Count)
        Assert.Equal(0, fixture.Query($"SELECT ID FROM OwnerContact WHERE VOwn_id = '{NewId}'").Rows.Count)
        Assert.Equal(2, fixture.Query("SELECT ID FROM VendorOwner").Rows.Count)
    End Sub

    <Fact>
    Public Sub AdaptersInsertUpdateAndDeleteOneRowByValues()
        fixture.Reset("Owners.sql")
        Dim id = New Guid(NewId)
        Dim owners As New VendorOwnerTableAdapter()
        ' Each adapter call returns the number of rows it affected, so 1 means exactly one row was
        ' written.
        Assert.Equal(1, owners.Insert(id, "Delta", Nothing, "CORP", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "A", staff, stamp, staff, stamp, Nothing))
        ' This Update overload takes every column, including a new ID, and then the original key
        ' last. Here NewId is passed as both.
        Assert.Equal(1, owners.Update(id, "Delta 2", Nothing, "CORP", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "A", staff, stamp, staff, stamp, Nothing, id))
        Assert.Equal("Delta 2", Scalar($"SELECT Name FROM VendorOwner WHERE ID = '{NewId}'"))
        ' This shorter overload omits the leading ID column and takes only the key at the end, so
        ' the row keeps its ID.
        Assert.Equal(1, owners.Update("Delta 3", Nothing, "CORP", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "A", staff, stamp, staff, stamp, Nothing, id))
        Assert.Equal("Delta 3", Scalar($"SELECT Name FROM VendorOwner WHERE ID = '{NewId}'"))

        Dim owner = New Guid(Alpha)
        Dim addresses As New OwnerAddressTableAdapter()
        ' The same GUID is used as the primary key in four different tables. The address and
        ' contact hang off the seeded Alpha owner rather than the inserted one.
        Assert.Equal(1, addresses.Insert(id, owner, "MAIL", "1 A St", Nothing, Nothing, Nothing, Nothing, "Bend", "OR", "97701", Nothing, Nothing, staff, stamp, staff, stamp))
        Assert.Equal(1, addresses.Update(id, owner, "MAIL", "2 A St", Nothing, Nothing, Nothing, Nothing, "Bend", "OR", "97701", Nothing, Nothing, staff, stamp, staff, stamp, id))
        Assert.Equal(1, addresses.Update(owner, "MAIL", "3 A St", Nothing, Nothing, Nothing, Nothing, "Bend", "OR", "97701", Nothing, Nothing, staff, stamp, staff, stamp, id))
        Assert.Equal("3 A St", Scalar($"SELECT StreetAddrLine1 FROM OwnerAddress WHERE ID = '{NewId}'"))

        Dim contacts As New OwnerContactTableAdapter()
        Assert.Equal(1, contacts.Insert(id, owner, "Ed", "Fox", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp))
        Assert.Equal(1, contacts.Update(id, owner, "Ed", "Fix", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp, id))
        Assert.Equal(1, contacts.Update(owner, "Ed", "Fax", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp, id))
        Assert.Equal("Fax", Scalar($"SELECT LastName FROM OwnerContact WHERE ID = '{NewId}'"))

        ' This vendor ID must exist in Owners.sql for the vendor address insert to attach to it.
        Dim vendor = New Guid("BB000000-0000-0000-0000-000000000004")
        Dim vendorAddresses As New VendorAddressTableAdapter()
        Assert.Equal(1, vendorAddresses.Insert(id, "PHYS", vendor, "BUSN", "1 B St", Nothing, Nothing, Nothing, Nothing, "Bend", Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp))
        Assert.Equal(1, vendorAddresses.Update(id, "PHYS", vendor, "BUSN", "2 B St", Nothing, Nothing, Nothing, Nothing, "Bend", Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp, id))
        Assert.Equal(1, vendorAddresses.Update("PHYS", vendor, "BUSN", "3 B St", Nothing, Nothing, Nothing, Nothing, "Bend", Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp, id))
        Assert.Equal("3 B St", Scalar($"SELECT StreetAddrLine1 FROM VendorAddress WHERE ID = '{NewId}'"))

        ' Each Delete by key removes exactly one row. The loop then confirms that no row with
        ' NewId remains in any of the four tables.
        Assert.Equal(1, vendorAddresses.Delete(id))
        Assert.Equal(1, contacts.Delete(id))
        Assert.Equal(1, addresses.Delete(id))
        Assert.Equal(1, owners.Delete(id))
        For Each table In {"VendorAddress", "OwnerContact", "OwnerAddress", "VendorOwner"}
            Assert.Equal(0, Count(table, NewId))
        Next
    End Sub

    <Fact>
    Public Sub InsertWithoutARequiredValueThrowsArgumentNullException()
        fixture.Reset("Owners.sql")
        ' The adapter is expected to reject Nothing for LastName with ArgumentNullException before
        ' touching the database. The count of 0 below checks that nothing was written.
        Dim ex = Assert.Throws(Of ArgumentNullException)(Function() New OwnerContactTableAdapter().Insert(New Guid(NewId), New Guid(Alpha), "Ed", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, staff, stamp, staff, stamp))
        Assert.Equal("LastName", ex.ParamName)
        Assert.Equal(0, Count("OwnerContact", NewId))
    End Sub
End Class
