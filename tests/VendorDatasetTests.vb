Imports TALMEBEX.Services.VendorManagement.Datasets
Imports Xunit

''' <summary>
''' xUnit runs the tests of one collection one at a time and hands each the same DatabaseFixture, so
''' one test's Reset cannot interleave with another's queries.
''' </summary>
<Collection("Database")>
Public Class VendorDatasetTests

    Private ReadOnly fixture As DatabaseFixture
    ''' <summary>
    ''' Fixed staff ID and time fill the audit columns that the vendor and its child rows must carry
    ''' before they are added.
    ''' </summary>
    Private ReadOnly staff As Guid = New Guid("0F000000-0000-0000-0000-000000000001")
    Private ReadOnly stamp As Date = New Date(2024, 3, 4, 10, 0, 0)

    Public Sub New(fixture As DatabaseFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Returns the first cell of a COUNT query; the table name is bracketed and where is used as
    ''' given, so callers pass "1 = 1" to count a whole table.
    ''' </summary>
    Private Function Count(table As String, where As String) As Integer
        Return CInt(fixture.Query("SELECT COUNT(*) FROM [" & table & "] WHERE " & where).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Fills the key, LA_ID, FFVendorID, store name and audit columns, then adds the row so the
    ''' next save inserts it; its store name differs from the seeded vendor's, which the tests
    ''' expect to survive.
    ''' </summary>
    Private Function NewVendor(ds As VendorDataset) As VendorDataset.VendorRow
        Dim v = ds.Vendor.NewVendorRow()
        v.ID = Guid.NewGuid() : v.LA_ID = Guid.NewGuid() : v.FFVendorID = 200 : v.StoreName = "New Foods"
        v.InsertStfpID = staff : v.InsertDt = stamp : v.ModifyStfpID = staff : v.ModifyDt = stamp
        ds.Vendor.AddVendorRow(v)
        Return v
    End Function

    <Fact>
    Public Sub SaveVendorDataset_InsertsUpdatesAndDeletesAVendorsRecords()
        ' Reset reloads the named script, so each run starts from the same rows.
        fixture.Reset("VendorRecords.sql")
        Dim ds As New VendorDataset()
        ' The rows form two chains under the new vendor, ARF to ARFD4 and investigation to
        ' activity, joined where the investigation FI points at both the activity and the ARFD4;
        ' contact and address hang off the vendor directly.
        Dim v = NewVendor(ds)
        Dim arf = ds.ARF.NewARFRow()
        arf.ID = Guid.NewGuid() : arf.Vend_ID = v.ID
        ds.ARF.AddARFRow(arf)
        Dim d4 = ds.ARFD4.NewARFD4Row()
        d4.ID = Guid.NewGuid() : d4.ARF_ID = arf.ID : d4.ClaimedAmt = 12.5D : d4.DiscountAmt = 0D : d4.PaidAmt = 12.5D
        d4.MRCCd = "A1" : d4.RecSeqNr = 1 : d4.TransmissionDtTime = New DateTimeOffset(stamp) : d4.LocalTxnDtTime = New DateTimeOffset(stamp)
        d4.InsertStfpID = staff : d4.InsertDt = stamp : d4.ModifyStfpID = staff : d4.ModifyDt = stamp
        ds.ARFD4.AddARFD4Row(d4)
        Dim inv = ds.VendorInvestigation.NewVendorInvestigationRow()
        inv.ID = Guid.NewGuid() : inv.Vend_ID = v.ID
        ds.VendorInvestigation.AddVendorInvestigationRow(inv)
        Dim act = ds.VendorInvestActivity.NewVendorInvestActivityRow()
        act.ID = Guid.NewGuid() : act.VInv_ID = inv.ID
        ds.VendorInvestActivity.AddVendorInvestActivityRow(act)
        Dim fi = ds.VendorInvestFI.NewVendorInvestFIRow()
        fi.ID = Guid.NewGuid() : fi.VIAct_ID = act.ID : fi.ARFD4_ID = d4.ID
        ds.VendorInvestFI.AddVendorInvestFIRow(fi)
        Dim contact = ds.VendorContact.NewVendorContactRow()
        contact.ID = Guid.NewGuid() : contact.Vend_ID = v.ID : contact.FirstName = "Bea" : contact.LastName = "Buyer"
        contact.InsertStfpID = staff : contact.InsertDt = stamp : contact.ModifyStfpID = staff : contact.ModifyDt = stamp
        ds.VendorContact.AddVendorContactRow(contact)
        Dim address = ds.VendorAddress.NewVendorAddressRow()
        address.ID = Guid.NewGuid() : address.Vend_ID = v.ID : address.AddressTypeCd = "PHYS" : address.AddressUseCd = "MAIN" : address.City = "Salem"
        address.InsertStfpID = staff : address.InsertDt = stamp : address.ModifyStfpID = staff : address.ModifyDt = stamp
        ds.VendorAddress.AddVendorAddressRow(address)

        ' One save writes all eight new rows, so each parent must be inserted before the rows
        ' whose foreign keys name it.
        ds.SaveVendorDataset()

        ' Joining from the investigation FI back to the vendor along both chains returns a row
        ' only if every foreign key was stored as set.
        Dim saved = fixture.Query("SELECT f.[ARFD4_ID], d.[ARF_ID], a.[Vend_ID], i.[Vend_ID] FROM [VendorInvestFI] f JOIN [VendorInvestActivity] t ON t.[ID] = f.[VIAct_ID] " &
                                  "JOIN [VendorInvestigation] i ON i.[ID] = t.[VInv_ID] JOIN [ARFD4] d ON d.[ID] = f.[ARFD4_ID] JOIN [ARF] a ON a.[ID] = d.[ARF_ID] " &
                                  "WHERE f.[ID] = '" & fi.ID.ToString().ToUpper() & "'")
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal(d4.ID, saved.Rows(0)(0))
        Assert.Equal(arf.ID, saved.Rows(0)(1))
        Assert.Equal(v.ID, saved.Rows(0)(2))
        Assert.Equal(v.ID, saved.Rows(0)(3))
        Assert.Equal("Buyer", CStr(fixture.Query("SELECT [LastName] FROM [VendorContact] WHERE [Vend_ID] = '" & v.ID.ToString().ToUpper() & "'").Rows(0)(0)))
        Assert.Equal("Salem", CStr(fixture.Query("SELECT [City] FROM [VendorAddress] WHERE [Vend_ID] = '" & v.ID.ToString().ToUpper() & "'").Rows(0)(0)))

        contact.LastName = "Seller"
        ' This save has only the changed contact to send, as an update.
        ds.SaveVendorDataset()

        Assert.Equal("Seller", CStr(fixture.Query("SELECT [LastName] FROM [VendorContact] WHERE [ID] = '" & contact.ID.ToString().ToUpper() & "'").Rows(0)(0)))
        ' Two contacts, the seeded one and the new one, show the update added no row.
        Assert.Equal(2, Count("VendorContact", "1 = 1"))

        ' Rows are marked deleted child first; the save must delete children before parents, the
        ' reverse of the insert order.
        For Each row As DataRow In New DataRow() {fi, act, inv, d4, arf, contact, address, v}
            row.Delete()
        Next
        ds.SaveVendorDataset()

        ' These tables end empty, so only rows added by this test lived in them.
        For Each table In New String() {"VendorInvestFI", "VendorInvestActivity", "VendorInvestigation", "ARFD4", "ARF", "VendorAddress"}
            Assert.Equal(0, Count(table, "1 = 1"))
        Next
        ' The seeded contact and vendor remain, so the deletes reached only the rows this test
        ' added.
        Assert.Equal("Other", CStr(fixture.Query("SELECT [LastName] FROM [VendorContact]").Rows(0)(0)))
        Assert.Equal("Corner Market", CStr(fixture.Query("SELECT [StoreName] FROM [Vendor]").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub SaveVendorDataset_WritesAndDeletesAStatusBeforeAndAfterTheAppealThatPointsAtIt()
        fixture.Reset("VendorRecords.sql")
        Dim ds As New VendorDataset()
        Dim v = NewVendor(ds)
        Dim status = ds.VendorStatus.NewVendorStatusRow()
        ' The appeal points at this status through VStat_ID, so the save must write the status
        ' before the appeal and later delete it after the appeal.
        status.ID = Guid.NewGuid() : status.Vend_ID = v.ID : status.VendorStatusCd = "DISQ" : status.RecordedDt = stamp : status.AppealedIneligIn = True
        ds.VendorStatus.AddVendorStatusRow(status)
        Dim inv = ds.VendorInvestigation.NewVendorInvestigationRow()
        inv.ID = Guid.NewGuid() : inv.Vend_ID = v.ID
        ds.VendorInvestigation.AddVendorInvestigationRow(inv)
        Dim appeal = ds.VendorInvestAppeal.NewVendorInvestAppealRow()
        appeal.ID = Guid.NewGuid() : appeal.VInv_ID = inv.ID : appeal.VStat_ID = status.ID
        ds.VendorInvestAppeal.AddVendorInvestAppealRow(appeal)

        ds.SaveVendorDataset()

        Assert.Equal(status.ID, fixture.Query("SELECT [VStat_ID] FROM [VendorInvestAppeal]").Rows(0)(0))

        ' Appeal goes first, then the investigation, then the status it pointed at, and the vendor
        ' last.
        For Each row As DataRow In New DataRow() {appeal, inv, status, v}
            row.Delete()
        Next
        ds.SaveVendorDataset()

        Assert.Equal(0, Count("VendorStatus", "1 = 1") + Count("VendorInvestAppeal", "1 = 1") + Count("VendorInvestigation", "1 = 1"))
        ' One vendor is left, the seeded one; the new vendor was deleted.
        Assert.Equal(1, Count("Vendor", "1 = 1"))
    End Sub

End Class
