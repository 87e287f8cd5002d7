Imports System.Xml.Schema

' The four typed datasets that callers fill row by row and pass on as XML; no database.
Public Class TypedDatasetTests

    ''' <summary>
    ''' Fixed staff ID used for every insert and modify staff column, so rows compare equal by value
    ''' after the XML round trip.
    ''' </summary>
    Private Shared ReadOnly Staff As New Guid("6F9619FF-8B86-D011-B42D-00C04FC964FF")
    ''' <summary>
    ''' Fixed timestamp rather than the current time, so written and read dates match exactly and
    ''' the opening hours below come from a known day.
    ''' </summary>
    Private Shared ReadOnly Stamp As New Date(2024, 5, 6, 7, 8, 9)

    ''' <summary>
    ''' Writes the dataset to XML, reads it into a fresh instance of the same typed dataset, and
    ''' checks each table by name: same typed table class, same row count, and equal item arrays row
    ''' by row in the same order. The New constraint lets it build the empty copy, whose schema
    ''' comes from the typed class rather than from the XML. It returns the copy so callers can test
    ''' keys, relations and null flags on it.
    ''' </summary>
    Private Shared Function RoundTrip(Of T As {DataSet, New})(ds As T) As T
        Dim xml As New StringWriter()
        ' WriteXml with a TextWriter writes data only, with no inline schema, so the copy relies
        ' on its own typed schema to restore column types.
        ds.WriteXml(xml)
        Dim copy As New T()
        copy.ReadXml(New StringReader(xml.ToString()))
        For Each table As DataTable In ds.Tables
            Dim copied = copy.Tables(table.TableName)
            ' The type must match exactly, so a plain DataTable in the copy fails even when its
            ' rows match.
            Assert.IsType(table.GetType(), copied)
            Assert.Equal(table.Rows.Count, copied.Rows.Count)
            For i = 0 To table.Rows.Count - 1
                ' ItemArray holds every column by position, DBNull included, so a null column that
                ' came back empty, or rows read back in another order, fail here.
                Assert.Equal(table.Rows(i).ItemArray, copied.Rows(i).ItemArray)
            Next
        Next
        Return copy
    End Function

    <Fact>
    Public Sub ChainsDataset_ChainWithVendorAddressAndContact_NavigatesAndRoundTrips()
        Dim ds As New ChainsDataset()
        ' Most optional arguments are Nothing; the checks after the round trip rely on these
        ' string columns reading back as null rather than empty.
        Dim chain = ds.VendorChain.AddVendorChainRow(Guid.NewGuid(), "Corner Markets", Guid.NewGuid(), "CORP", "217", "5550100", Nothing, Nothing, Nothing, Nothing, Nothing, 7, Nothing, Nothing, Nothing, "A", Staff, Stamp, Staff, Stamp, Nothing)
        ' Passing the chain row as the parent argument links the vendor through the typed
        ' relation, so the chain's GetVendorListRows finds it; the chain's VOwn_ID is copied into
        ' the vendor row as well.
        Dim vendor = ds.VendorList.AddVendorListRow(Guid.NewGuid(), Guid.NewGuid(), chain, 1001, "Corner Market #1", "1 Main St", "Springfield", "AUTH", chain.VOwn_ID, Nothing, 12S, "Authorized")
        Dim vendorAddress = ds.VendorAddressReadOnly.AddVendorAddressReadOnlyRow(Guid.NewGuid(), vendor, "PHYS", "PRIM")
        Dim address = ds.ChainAddress.AddChainAddressRow(Guid.NewGuid(), chain, "MAIL", Nothing, Nothing, Nothing, Nothing, "9", "Springfield", "IL", "62701", Nothing, "Sangamon", Staff, Stamp, Staff, Stamp)
        Dim contact = ds.ChainContact.AddChainContactRow(Guid.NewGuid(), chain, "Ann", "Lee", "PRIM", "Owner", "5550101", "217", Nothing, Nothing, "ann@example.org", "MAIL", Staff, Stamp, Staff, Stamp)

        ' Same checks identity, so navigation must return the very row objects that were added,
        ' from parent to children and from each child back to its parent.
        Assert.Same(contact, chain.GetChainContactRows().Single())
        Assert.Same(vendor, chain.GetVendorListRows().Single())
        Assert.Same(address, chain.GetChainAddressRows().Single())
        Assert.Same(vendorAddress, vendor.GetVendorAddressReadOnlyRows().Single())
        Assert.Same(chain, contact.VendorChainRow)
        Assert.Same(chain, vendor.VendorChainRow)
        Assert.Same(chain, address.VendorChainRow)
        Assert.Same(vendor, vendorAddress.VendorListRow)

        ' Every row in the copy is a new object, so lookups start from FindByID on the primary key
        ' and navigation is then checked within the copy.
        Dim copy = RoundTrip(ds)
        Dim chainCopy = copy.VendorChain.FindByID(chain.ID)
        Assert.True(chainCopy.IsTaxIDNull())
        Assert.Equal("Ann", chainCopy.GetChainContactRows().Single().FirstName)
        Assert.True(chainCopy.GetChainAddressRows().Single().IsStreetAddrLine1Null())
        Assert.Equal("PRIM", chainCopy.GetVendorListRows().Single().GetVendorAddressReadOnlyRows().Single().AddressUseCd)
        ' Reaching the chain from a contact found by its own key shows the relation was rebuilt in
        ' the copy from the key values in the XML.
        Assert.Same(chainCopy, copy.ChainContact.FindByID(contact.ID).VendorChainRow)
    End Sub

    <Fact>
    Public Sub FIDataset_FIWithVendorAndParticipantInfo_NavigatesAndRoundTrips()
        Dim ds As New FIDataset()
        Dim vendorId = Guid.NewGuid()
        ' DateTimeOffset equality compares the instant, so the later check proves the moment
        ' survives the trip, not that the same offset is kept.
        Dim issued As New DateTimeOffset(2024, 3, 1, 8, 0, 0, TimeSpan.FromHours(-6))
        Dim fi = ds.FI.AddFIRow(Guid.NewGuid(), "0000012345", Guid.NewGuid(), Guid.NewGuid(), vendorId, Guid.NewGuid(), Staff, Guid.NewGuid(),
                                issued, issued.AddDays(30), issued.AddDays(1), issued.AddDays(1), issued.AddDays(1), 41.25D, 50D, 38.9D, Nothing, Nothing,
                                False, False, True, 1S, issued.AddDays(5), Nothing, False, Nothing, Nothing, Nothing, issued.AddDays(6), issued.AddDays(7),
                                "WIC", False, Nothing, 1, Nothing, Nothing, False, False, Staff, Stamp)
        ' The columns the test later expects to be null are cleared explicitly after the add, so
        ' those checks do not depend on what the Nothing arguments became.
        fi.SetVoidDtNull()
        fi.SetBankRejectDtNull()
        fi.SetBankRejectAmtNull()
        ' No vendor ID is passed here; the check below shows Vend_ID is taken from the FI row
        ' handed in as the first argument.
        Dim vendorInfo = ds.FIVendorInfo.AddFIVendorInfoRow(fi, 1001, "Corner Market #1", True, "1 Main St", Nothing, Nothing, Nothing, Nothing, "Springfield", "IL", "62701", Nothing, "Sangamon", "2175550100")
        ' The participant takes its ID from the FI too, a one-to-one row sharing the FI's key, so
        ' the copy finds it with FindByID on the FI's ID.
        Dim participant = ds.FIParticipantInfo.AddFIParticipantInfoRow(fi, 12S, 3, 4567, 1, "Maria", Nothing, "Lopez", Nothing)

        Assert.Equal(vendorId, vendorInfo.Vend_ID)
        Assert.Equal(fi.ID, participant.ID)
        Assert.Same(vendorInfo, fi.GetFIVendorInfoRows().Single())
        Assert.Same(participant, fi.GetFIParticipantInfoRows().Single())
        Assert.Same(fi, vendorInfo.FIRow)
        Assert.Same(fi, participant.FIRow)

        Dim copy = RoundTrip(ds)
        Dim fiCopy = copy.FI.FindByID(fi.ID)
        Assert.Equal(issued, fiCopy.CreateDt)
        Assert.True(fiCopy.IsVoidDtNull())
        Assert.Equal("Corner Market #1", fiCopy.GetFIVendorInfoRows().Single().StoreName)
        Assert.Equal("Lopez", fiCopy.GetFIParticipantInfoRows().Single().LastName)
        Assert.Same(fiCopy, copy.FIParticipantInfo.FindByID(fi.ID).FIRow)
    End Sub

    ' FI.Vend_ID is not unique: the vendor info of two FIs of one vendor stays one row.
    <Fact>
    Public Sub FIDataset_TwoFIsOfOneVendor_KeepOneVendorInfoThroughXml()
        Dim ds As New FIDataset()
        Dim vendorId = Guid.NewGuid()
        ' Both FIs share vendorId and otherwise hold only Nothing, zero or False; ToArray runs the
        ' lazy Select once, so exactly two rows are added.
        Dim fis = {"0000000001", "0000000002"}.Select(Function(number) ds.FI.AddFIRow(Guid.NewGuid(), number, Guid.NewGuid(), Guid.NewGuid(), vendorId, Guid.NewGuid(), Staff, Guid.NewGuid(),
                Nothing, Nothing, Nothing, Nothing, Nothing, 0D, 0D, 0D, Nothing, Nothing, False, False, False, 0S, Nothing, Nothing,
                False, Nothing, Nothing, 0D, Nothing, Nothing, Nothing, False, Nothing, 1, Nothing, Nothing, False, False, Staff, Stamp)).ToArray()
        ' Only the second FI gets vendor info, so the first FI has no vendor info row of its own
        ' although it carries the same Vend_ID.
        ds.FIVendorInfo.AddFIVendorInfoRow(fis(1), 1001, "Corner Market #1", True, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Dim copy = RoundTrip(ds)
        Assert.Equal(2, copy.FI.Count)
        ' One row after reading means the XML holds the vendor info once and reading does not
        ' repeat it for each FI of that vendor.
        Assert.Equal(1, copy.FIVendorInfo.Count)
    End Sub

    <Fact>
    Public Sub VendorReadOnlyDataset_VendorWithStatusAndOperations_NavigatesAndRoundTrips()
        Dim ds As New VendorReadOnlyDataset()
        ' Opening and closing times fall on Stamp's date at 08:00 and 20:00, and the same pair is
        ' passed for every day, so any day's end time, Saturday's included, must equal closes
        ' after the trip.
        Dim opens = Stamp.Date.AddHours(8)
        Dim closes = Stamp.Date.AddHours(20)
        Dim vendor = ds.VendorReadOnly.AddVendorReadOnlyRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 1001, "Corner Market #1", Nothing, "Pat Doe", "217", "5550100", Staff, Stamp, Staff, Stamp)
        Dim status = ds.VendorStatusReadOnly.AddVendorStatusReadOnlyRow(Guid.NewGuid(), vendor, "AUTH", Nothing, Stamp, False, Nothing)
        ' Cleared after the add so the null check on the copy tests a real DBNull.
        status.SetDisqualificationEndDtNull()
        Dim operations = ds.VendorOperationsReadOnly.AddVendorOperationsReadOnlyRow(Stamp, vendor, Stamp.Date, Stamp.Date.AddYears(1), "L-1", "IL", "SUPR", "FS1", True, "ALL", "YES", 4,
                                                                                   False, True, True, True, True, True, True, False,
                                                                                   opens, closes, opens, closes, opens, closes, opens, closes, opens, closes, opens, closes, opens, closes,
                                                                                   True, "ACH", "First Bank", "071000013", "1234567", Guid.NewGuid(), Guid.NewGuid(), Staff, Stamp, Staff, Stamp, Guid.NewGuid())

        Assert.Same(status, vendor.GetVendorStatusReadOnlyRows().Single())
        Assert.Same(operations, vendor.GetVendorOperationsReadOnlyRows().Single())
        Assert.Same(vendor, status.VendorReadOnlyRow)
        Assert.Same(vendor, operations.VendorReadOnlyRow)

        Dim copy = RoundTrip(ds)
        Dim vendorCopy = copy.VendorReadOnly.FindByID(vendor.ID)
        Assert.True(vendorCopy.IsAliasNameNull())
        Dim statusCopy = vendorCopy.GetVendorStatusReadOnlyRows().Single()
        Assert.Equal("AUTH", statusCopy.VendorStatusCd)
        Assert.True(statusCopy.IsDisqualificationEndDtNull())
        ' FindByID on the copy and navigation from the copied vendor must yield one and the same
        ' object, so the copy's key lookup and relation agree.
        Assert.Same(statusCopy, copy.VendorStatusReadOnly.FindByID(status.ID))
        Assert.Equal(closes, vendorCopy.GetVendorOperationsReadOnlyRows().Single().SaturdayEndTime)
        Assert.Same(vendorCopy, copy.VendorOperationsReadOnly.FindByID(operations.ID).VendorReadOnlyRow)
    End Sub

    <Fact>
    Public Sub WholesalersDataset_WholesalerWithAddressContactAndVendors_NavigatesAndRoundTrips()
        Dim ds As New WholesalersDataset()
        Dim wholesaler = ds.Wholesaler.AddWholesalerRow(Guid.NewGuid(), "Prairie Foods", True, False, True, "217", "5550200", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "orders@example.org", Nothing, "W-77", "IL", "A", Staff, Stamp, Staff, Stamp)
        Dim address = ds.WholesalerAddress.AddWholesalerAddressRow(Guid.NewGuid(), wholesaler, "PHYS", "5 Depot Rd", Nothing, Nothing, Nothing, Nothing, "Decatur", "IL", "62521", Nothing, "Macon", Staff, Stamp, Staff, Stamp)
        Dim contact = ds.WholesalerContact.AddWholesalerContactRow(Guid.NewGuid(), wholesaler, "Sam", "Ray", "PRIM", Nothing, "5550201", "217", Nothing, Nothing, Nothing, "PHYS", Staff, Stamp, Staff, Stamp)
        ' The non-formula and formula vendor lists both take the wholesaler row as parent, so one
        ' wholesaler heads four child tables.
        Dim grocer = ds.NonFormulaVendorList.AddNonFormulaVendorListRow(Guid.NewGuid(), 1001, "Corner Market #1", "1 Main St", "Springfield", "AUTH", wholesaler, 12S, "Authorized", Guid.NewGuid())
        Dim pharmacy = ds.FormulaVendorList.AddFormulaVendorListRow(Guid.NewGuid(), 2002, "Main Pharmacy", Nothing, Nothing, Nothing, wholesaler, 12S, "Authorized", Guid.NewGuid())

        Assert.Same(address, wholesaler.GetWholesalerAddressRows().Single())
        Assert.Same(contact, wholesaler.GetWholesalerContactRows().Single())
        Assert.Same(grocer, wholesaler.GetNonFormulaVendorListRows().Single())
        Assert.Same(pharmacy, wholesaler.GetFormulaVendorListRows().Single())
        Assert.Same(wholesaler, address.WholesalerRow)
        Assert.Same(wholesaler, contact.WholesalerRow)
        Assert.Same(wholesaler, grocer.WholesalerRow)
        Assert.Same(wholesaler, pharmacy.WholesalerRow)

        Dim copy = RoundTrip(ds)
        Dim wholesalerCopy = copy.Wholesaler.FindByID(wholesaler.ID)
        Assert.True(wholesalerCopy.IsTaxIDNull())
        Assert.Equal("Decatur", wholesalerCopy.GetWholesalerAddressRows().Single().City)
        Assert.True(wholesalerCopy.GetWholesalerContactRows().Single().IsEmailAddressNull())
        Assert.Equal("Corner Market #1", wholesalerCopy.GetNonFormulaVendorListRows().Single().StoreName)
        ' The formula vendor table is keyed on two columns, wholesaler ID then row ID, so the
        ' lookup needs both values.
        Dim pharmacyCopy = copy.FormulaVendorList.FindByWholesaler_IDID(wholesaler.ID, pharmacy.ID)
        ' City was passed as Nothing, so it reads as null in the copy.
        Assert.True(pharmacyCopy.IsCityNull())
        Assert.Same(wholesalerCopy, pharmacyCopy.WholesalerRow)
    End Sub

    ' A service that returns these datasets asks each table type for its schema.
    <Fact>
    Public Sub TypedTableSchemas_AreGivenForEveryTable()
        ' One schema provider per typed table across the four datasets; each is a shared method
        ' that adds to the schema set it is given and returns the table's complex type.
        Dim providers As Func(Of XmlSchemaSet, XmlSchemaComplexType)() = {
            AddressOf ChainsDataset.ChainContactDataTable.GetTypedTableSchema,
            AddressOf ChainsDataset.VendorListDataTable.GetTypedTableSchema,
            AddressOf ChainsDataset.VendorChainDataTable.GetTypedTableSchema,
            AddressOf ChainsDataset.ChainAddressDataTable.GetTypedTableSchema,
            AddressOf ChainsDataset.VendorAddressReadOnlyDataTable.GetTypedTableSchema,
            AddressOf FIDataset.FIDataTable.GetTypedTableSchema,
            AddressOf FIDataset.FIVendorInfoDataTable.GetTypedTableSchema,
            AddressOf FIDataset.FIParticipantInfoDataTable.GetTypedTableSchema,
            AddressOf VendorReadOnlyDataset.VendorReadOnlyDataTable.GetTypedTableSchema,
            AddressOf VendorReadOnlyDataset.VendorStatusReadOnlyDataTable.GetTypedTableSchema,
            AddressOf VendorReadOnlyDataset.VendorOperationsReadOnlyDataTable.GetTypedTableSchema,
            AddressOf WholesalersDataset.NonFormulaVendorListDataTable.GetTypedTableSchema,
            AddressOf WholesalersDataset.FormulaVendorListDataTable.GetTypedTableSchema,
            AddressOf WholesalersDataset.WholesalerDataTable.GetTypedTableSchema,
            AddressOf WholesalersDataset.WholesalerAddressDataTable.GetTypedTableSchema,
            AddressOf WholesalersDataset.WholesalerContactDataTable.GetTypedTableSchema}
        ' One set is shared by every call, so a dataset schema added while serving one table is
        ' already there for that dataset's other tables.
        Dim schemas As New XmlSchemaSet()
        For Each provide In providers
            Dim type = provide(schemas)
            ' The fixed value of the type's first attribute must start with the default dataset
            ' namespace prefix.
            Assert.StartsWith("http://tempuri.org/", CType(type.Attributes(0), XmlSchemaAttribute).FixedValue)
        Next
        ' Four schemas after sixteen calls means each dataset's schema enters the set once,
        ' however many of its tables ask for it.
        Assert.Equal(4, schemas.Count)
    End Sub
End Class
