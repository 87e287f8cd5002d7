Imports TALMEBEX.Services.VendorManagement.Datasets

''' <summary>
''' Shares the database fixture with the other database tests, so these run one at a time against
''' data reloaded from RSR.sql.
''' </summary>
<Collection("Database")>
Public Class VendorRSRDatasetTests
    Private ReadOnly fixture As DatabaseFixture
    ''' <summary>
    ''' The vendor whose January records the seed holds; the expected row IDs below end in the same
    ''' twelve digits.
    ''' </summary>
    Private Shared ReadOnly VendorA As New Guid("00000000-0000-0000-0000-0000000000A1")
    Private Shared ReadOnly January As Date = #2026-01-01#
    Private Shared ReadOnly EndOfJanuary As Date = #2026-01-31#

    Public Sub New(fixture As DatabaseFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Cuts each row's ID to its last twelve hex digits in upper case and sorts them; VendorA
    ''' becomes "0000000000A1".
    ''' </summary>
    Private Shared Function Ids(table As DataTable) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CType(r("ID"), Guid).ToString().ToUpperInvariant().Substring(24)).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub GetRSRVendorDataset_LoadsTheVendorsRecordsOfThePeriod()
        fixture.Reset("RSR.sql")
        Dim ds As New VendorRSRDataset()

        ' Fills this instance and returns it, as the Same check shows; the vendor ID and the first
        ' and last day of January select the rows.
        Dim result = ds.GetRSRVendorDataset(VendorA, January, EndOfJanuary)

        Assert.Same(ds, result)
        Assert.Equal({"0000000000A1"}, Ids(ds.RSRVendor))
        Assert.Equal("Store A", CType(ds.RSRVendor.Rows(0), VendorRSRDataset.RSRVendorRow).StoreName)
        Assert.Equal({"0000000000A1"}, Ids(ds.ARF))
        Assert.Equal({"0000000000A1"}, Ids(ds.ARFD4))
        Assert.Equal({"0000000000A1"}, Ids(ds.ARFE2))
        Assert.Equal({"0000000000A1"}, Ids(ds.ARFD5))
        Assert.Equal({"0000000000A1"}, Ids(ds.VendorAdjustment))
        Assert.Equal({"0000000000A1"}, Ids(ds.ARFD5Adjustment))
        ' Claim error files are the one table with two matching rows in the period.
        Assert.Equal({"0000000000A1", "0000000000A2"}, Ids(ds.ClaimErrorFile))
        Assert.Equal({"0000000000A1"}, Ids(ds.VendorNoticeofChange))
        Assert.Equal({"0000000000A1"}, Ids(ds.ScannedDocument))
        ' The loaded ARFD4 row exposes the file name of its ARF.
        Assert.Equal("A202601.arf", CType(ds.ARFD4.Rows(0), VendorRSRDataset.ARFD4Row).ARFFileName)
    End Sub

    <Fact>
    Public Sub SaveRSRVendorDataset_InsertsThenDeletesAnARFWithItsD4AndE2()
        fixture.Reset("RSR.sql")
        Dim ds As New VendorRSRDataset()
        ds.GetRSRVendorDataset(VendorA, January, EndOfJanuary)
        Dim staff As New Guid("00000000-0000-0000-0000-000000000009")

        ' New rows come from NewRow and are added parent first, so each child's foreign key finds
        ' its parent already in the dataset.
        Dim arf = CType(ds.ARF.NewRow(), VendorRSRDataset.ARFRow)
        arf.ID = Guid.NewGuid()
        arf.Vend_ID = VendorA
        arf.ARFFileName = "A202601b.arf"
        arf.FileDt = #2026-01-20#
        ds.ARF.Rows.Add(arf)
        Dim d4 = CType(ds.ARFD4.NewRow(), VendorRSRDataset.ARFD4Row)
        d4.ID = Guid.NewGuid()
        d4.ARF_ID = arf.ID
        d4.ClaimedAmt = 12.5D
        d4.DiscountAmt = 0D
        d4.PaidAmt = 12.5D
        d4.MRCCd = "0000"
        d4.RecSeqNr = 1
        d4.InsertStfpID = staff
        d4.InsertDt = #2026-01-20#
        d4.ModifyStfpID = staff
        d4.ModifyDt = #2026-01-20#
        ' Both times use a zero offset; the local transaction time is the evening before
        ' transmission.
        d4.TransmissionDtTime = New DateTimeOffset(#2026-01-20 08:00:00#, TimeSpan.Zero)
        d4.LocalTxnDtTime = New DateTimeOffset(#2026-01-19 17:30:00#, TimeSpan.Zero)
        ds.ARFD4.Rows.Add(d4)
        Dim e2 = CType(ds.ARFE2.NewRow(), VendorRSRDataset.ARFE2Row)
        e2.ID = Guid.NewGuid()
        e2.ARFD4_ID = d4.ID
        e2.CategoryNr = 2
        e2.SubCategoryNr = 1
        e2.PurchasedUnits = 1.5D
        e2.ClaimedAmt = 12.5D
        e2.PaidAmt = 12.5D
        e2.MRCCd = "0000"
        e2.OrigAddSeqNr = 1
        e2.InsertStfpID = staff
        e2.InsertDt = #2026-01-20#
        e2.ModifyStfpID = staff
        e2.ModifyDt = #2026-01-20#
        ds.ARFE2.Rows.Add(e2)

        ' The save inserts the three added rows; rows loaded by GetRSRVendorDataset are unchanged
        ' and are left as they are.
        ds.SaveRSRVendorDataset()

        Dim saved = fixture.Query($"SELECT ARFFileName, Vend_ID FROM ARF WHERE ID = '{arf.ID.ToString().ToUpperInvariant()}'")
        Assert.Equal("A202601b.arf", CStr(saved.Rows(0)("ARFFileName")))
        Assert.Equal(VendorA, CType(saved.Rows(0)("Vend_ID"), Guid))
        Dim savedD4 = fixture.Query($"SELECT ARF_ID, PaidAmt FROM ARFD4 WHERE ID = '{d4.ID.ToString().ToUpperInvariant()}'")
        Assert.Equal(arf.ID, CType(savedD4.Rows(0)("ARF_ID"), Guid))
        Assert.Equal(12.5D, CDec(savedD4.Rows(0)("PaidAmt")))
        Dim savedE2 = fixture.Query($"SELECT ARFD4_ID, PurchasedUnits FROM ARFE2 WHERE ID = '{e2.ID.ToString().ToUpperInvariant()}'")
        Assert.Equal(d4.ID, CType(savedE2.Rows(0)("ARFD4_ID"), Guid))
        Assert.Equal(1.5D, CDec(savedE2.Rows(0)("PurchasedUnits")))

        ' Marked deleted child first, so the save removes E2, then D4, then ARF.
        e2.Delete()
        d4.Delete()
        arf.Delete()
        ds.SaveRSRVendorDataset()

        ' These counts match the seeded rows, so the delete removed only what this test inserted.
        Assert.Equal(2, fixture.Query("SELECT ID FROM ARF WHERE Vend_ID = '00000000-0000-0000-0000-0000000000A1'").Rows.Count)
        Assert.Equal(3, fixture.Query("SELECT ID FROM ARFD4").Rows.Count)
        Assert.Equal(3, fixture.Query("SELECT ID FROM ARFE2").Rows.Count)
    End Sub
End Class
