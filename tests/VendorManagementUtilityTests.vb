''' <summary>
''' Checks that UpdateFIForComplianceBuy sets ComplianceBuyIn on exactly the FIs whose numbers it is
''' given, for a short list, an empty list and a list longer than the server's parameter limit. Each
''' test reloads FI.sql first and disposes the utility before querying the result.
''' </summary>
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
        ' Ordering by number makes the result line up with the expected array.
        Dim marked = fixture.Query("SELECT FI_Nr FROM FI WHERE ComplianceBuyIn = 1 ORDER BY FI_Nr")
        Assert.Equal({"1000000001", "1000000003"}, marked.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("FI_Nr"))))
    End Sub

    <Fact>
    Public Sub UpdateFIForComplianceBuy_EmptyListMarksNothing()
        fixture.Reset("FI.sql")
        Using utility As New VendorManagementUtility()
            ' An empty list must run without error and leave every FI unmarked.
            utility.UpdateFIForComplianceBuy(New List(Of String)())
        End Using
        Assert.Equal(0, fixture.Query("SELECT FI_Nr FROM FI WHERE ComplianceBuyIn = 1").Rows.Count)
    End Sub

    <Fact>
    Public Sub UpdateFIForComplianceBuy_ListPastTheServersParameterLimitIsMarkedWhole()
        fixture.Reset("FI.sql")
        ' SQL Server takes at most 2100 parameters a request; 1000000003 comes after the first 2100.
        Dim numbers = Enumerable.Range(0, 2200).Select(Function(i) "9" & i.ToString("000000000")).ToList()
        numbers(0) = "1000000001"
        ' Index 2150 lies past the first 2100 entries, so it is marked only if the whole list
        ' reaches the server, not just its first 2100 numbers; a generated entry such as i = 5
        ' reads "9000000005".
        numbers(2150) = "1000000003"
        Using utility As New VendorManagementUtility()
            utility.UpdateFIForComplianceBuy(numbers)
        End Using
        Dim marked = fixture.Query("SELECT FI_Nr FROM FI WHERE ComplianceBuyIn = 1 ORDER BY FI_Nr")
        Assert.Equal({"1000000001", "1000000003"}, marked.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("FI_Nr"))))
    End Sub
End Class
