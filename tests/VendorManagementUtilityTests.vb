<Collection("Database")>
Public Class VendorManagementUtilityTests
    Private ReadOnly fixture As DatabaseFixture

    Public Sub New(fixture As DatabaseFixture)
        Me.fixture = fixture
    End Sub

    <Fact>
    Public Sub UpdateFIForComplianceBuy_MarksExactlyTheListedFIs()
        fixture.Reset("FI.sql")
        Using utility As New VendorManagementUtility()
            utility.UpdateFIForComplianceBuy(New List(Of String) From {"1000000001", "1000000003"})
        End Using
        Dim marked = fixture.Query("SELECT FI_Nr FROM FI WHERE ComplianceBuyIn = 1 ORDER BY FI_Nr")
        Assert.Equal({"1000000001", "1000000003"}, marked.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("FI_Nr"))))
    End Sub

    <Fact>
    Public Sub UpdateFIForComplianceBuy_EmptyListThrows()
        fixture.Reset("FI.sql")
        Using utility As New VendorManagementUtility()
            ' The empty command text: SqlCommand refuses to run it.
            Assert.Throws(Of InvalidOperationException)(Sub() utility.UpdateFIForComplianceBuy(New List(Of String)()))
        End Using
    End Sub
End Class
