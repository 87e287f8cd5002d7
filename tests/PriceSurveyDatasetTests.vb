Imports TALMEBEX.Services.VendorManagement.Datasets

''' <summary>
''' Shares the single database fixture. Every test reloads PriceSurveys.sql.
''' </summary>
<Collection("Database")>
Public Class PriceSurveyDatasetTests

    Private ReadOnly fixture As DatabaseFixture

    ''' <summary>
    ''' These IDs must match rows in the seeded data. Clerk fills the audit columns of rows the
    ''' tests add.
    ''' </summary>
    Private Shared ReadOnly SpringList As New Guid("66666666-0000-0000-0000-000000000001")
    Private Shared ReadOnly SpringSurvey As New Guid("77777777-0000-0000-0000-000000000001")
    Private Shared ReadOnly CornerMarketSurveyed As New Guid("77777777-3333-0000-0000-000000000001")
    Private Shared ReadOnly WholeMilk As New Guid("55555555-0000-0000-0000-000000000001")
    Private Shared ReadOnly PeerGroup1 As New Guid("22222222-0000-0000-0000-000000000001")
    Private Shared ReadOnly CornerMarket As New Guid("11111111-0000-0000-0000-000000000001")
    Private Shared ReadOnly Clerk As New Guid("99999999-0000-0000-0000-000000000001")

    Public Sub New(fixture As DatabaseFixture)
        Me.fixture = fixture
    End Sub

    <Fact>
    Public Sub GetPriceSurveysDataset_LoadsSurveysAndLinksThem()
        fixture.Reset("PriceSurveys.sql")
        Dim ds As New PriceSurveyDataset()

        ' The load returns the same dataset it filled. Below, relations link list to detail rows
        ' and surveys, survey to results and surveyed vendors, and result to result detail.
        Assert.Same(ds, ds.GetPriceSurveysDataset())

        Dim list = ds.SurveyList.FindByID(SpringList)
        Assert.Equal(2, list.GetSurveyListDetailRows().Length)
        Dim survey = Assert.Single(list.GetPriceSurveyRows())
        Assert.Equal(SpringSurvey, survey.ID)
        Dim result = Assert.Single(survey.GetSurveyResultRows())
        Assert.Same(survey, result.PriceSurveyRow)
        Assert.Single(result.GetSurveyResultsDetailRows())
        Assert.Equal(2, survey.GetSurveyVendorRows().Length)
        Dim surveyed = ds.SurveyVendor.FindByID(CornerMarketSurveyed)
        Assert.Same(survey, surveyed.PriceSurveyRow)
        ' Corner Market priced one of its two products; the unpriced one is the cvv product.
        Assert.Equal(1, surveyed.ProductResponses)
        ' ContainsCVVProduct and NonCVVProductResponses come back as counts, each 1 here.
        Assert.Equal(1, surveyed.ContainsCVVProduct)
        Assert.Equal(1, surveyed.NonCVVProductResponses)
        ' Without the flag, SurveyProduct is not loaded, so product rows have to be requested
        ' explicitly.
        Assert.Equal(0, ds.SurveyProduct.Count)
        ' Only the latest peer-group record of Corner Market counts.
        Assert.Equal(2, ds.PeerGroupVendor.FindByID(CornerMarket).PeerGroupNumber)
        ' Two peer-group vendors are loaded, and each container table holds a single row.
        Assert.Equal(2, ds.PeerGroupVendor.Count)
        Assert.Single(ds.ContainerPeerGroupReadOnly)
        Assert.Single(ds.ContainerPeerGroup)
    End Sub

    <Fact>
    Public Sub GetPriceSurveysDatasetForSave_AlsoLoadsSurveyProducts()
        fixture.Reset("PriceSurveys.sql")
        Dim ds As New PriceSurveyDataset()

        ' Passing True adds SurveyProduct to the load: three rows in total, two of which belong to
        ' the corner market's surveyed entry.
        ds.GetPriceSurveysDataset(True)

        Assert.Equal(3, ds.SurveyProduct.Count)
        Assert.Equal(2, ds.SurveyVendor.FindByID(CornerMarketSurveyed).GetSurveyProductRows().Length)
        Assert.Single(ds.SurveyList)
    End Sub

    <Fact>
    Public Sub GetDetailProduct_LoadsOnlyThatProductForThatPeerGroup()
        fixture.Reset("PriceSurveys.sql")
        Dim ds As New PriceSurveyDataset()

        ' Only the row matching both the product and the peer group is expected, with a price of
        ' 3.49.
        ds.GetDetailProduct(WholeMilk, PeerGroup1)

        Dim row = Assert.Single(ds.DetailProductPGReadOnly)
        Assert.Equal(New Guid("88888888-1111-0000-0000-000000000001"), row.ID)
        Assert.Equal(3.49D, row.PriceAmt)
    End Sub

    <Fact>
    Public Sub FillSurveyProduct_LoadsOnlyThatVendorsProducts()
        fixture.Reset("PriceSurveys.sql")
        Dim ds As New PriceSurveyDataset()

        ' The filter is the surveyed-vendor ID, so every loaded product must carry it in SV_ID.
        ds.FillSurveyProduct(CornerMarketSurveyed)

        Assert.Equal(2, ds.SurveyProduct.Count)
        Assert.All(ds.SurveyProduct, Sub(p) Assert.Equal(CornerMarketSurveyed, p.SV_ID))
    End Sub

    <Fact>
    Public Sub SavePriceSurveyDataset_AddsListSurveyAndSurveyedVendor()
        fixture.Reset("PriceSurveys.sql")

        ' The helper's IDs are random on each call. The queries below therefore search by the
        ' returned IDs or by name.
        Dim ids = AddAndSaveSummerSurvey()

        Assert.Equal(1, fixture.Query($"SELECT ID FROM SurveyList WHERE Name = 'Summer list'").Rows.Count)
        ' The IDs are written in uppercase inside the SQL literal, matching how the other tests
        ' quote GUIDs.
        Dim survey = fixture.Query($"SELECT SL_ID, Name FROM PriceSurvey WHERE ID = '{ids.Survey.ToString().ToUpperInvariant()}'")
        ' SL_ID comes back as a Guid object, so CType converts it for comparison with the list's
        ' ID.
        Assert.Equal(ids.List, CType(Assert.Single(survey.Rows)("SL_ID"), Guid))
        Dim surveyed = fixture.Query($"SELECT PS_ID, Vend_ID FROM SurveyVendor WHERE ID = '{ids.Vendor.ToString().ToUpperInvariant()}'")
        Assert.Equal(CornerMarket, CType(Assert.Single(surveyed.Rows)("Vend_ID"), Guid))
    End Sub

    <Fact>
    Public Sub SavePriceSurveyDataset_DeletesListTogetherWithItsSurveyAndSurveyedVendor()
        fixture.Reset("PriceSurveys.sql")
        Dim ids = AddAndSaveSummerSurvey()
        Dim ds As New PriceSurveyDataset()
        ds.GetPriceSurveysDataset(True)

        ' Rows are marked deleted from the child up to the list, and then one save runs. The two
        ' seeded surveyed vendors must remain.
        ds.SurveyVendor.FindByID(ids.Vendor).Delete()
        ds.PriceSurvey.FindByID(ids.Survey).Delete()
        ds.SurveyList.FindByID(ids.List).Delete()
        ds.SavePriceSurveyDataset()

        Assert.Equal(0, fixture.Query("SELECT ID FROM SurveyList WHERE Name = 'Summer list'").Rows.Count)
        Assert.Equal(0, fixture.Query("SELECT ID FROM PriceSurvey WHERE Name = 'Summer survey'").Rows.Count)
        Assert.Equal(2, fixture.Query("SELECT ID FROM SurveyVendor").Rows.Count)
    End Sub

    ''' <summary>
    ''' Loads with the product flag, then adds one list, one survey and one surveyed vendor with
    ''' fresh GUIDs, and saves them all in one call. The rows are linked by foreign-key values,
    ''' SL_ID and PS_ID, rather than by parent row objects.
    ''' </summary>
    Private Function AddAndSaveSummerSurvey() As (List As Guid, Survey As Guid, Vendor As Guid)
        Dim ds As New PriceSurveyDataset()
        ds.GetPriceSurveysDataset(True)
        Dim now = New Date(2026, 5, 1, 9, 0, 0)

        ' NewSurveyListRow creates a detached row with the table's schema. Its fields must be set
        ' before AddSurveyListRow attaches it.
        Dim list = ds.SurveyList.NewSurveyListRow()
        list.ID = Guid.NewGuid()
        list.Name = "Summer list"
        list.HasMultiplesIn = False
        ' Colons put the four audit assignments on one line, and they share a single timestamp.
        list.InsertStfpID = Clerk : list.InsertDt = now : list.ModifyStfpID = Clerk : list.ModifyDt = now
        ds.SurveyList.AddSurveyListRow(list)

        Dim survey = ds.PriceSurvey.NewPriceSurveyRow()
        survey.ID = Guid.NewGuid()
        survey.SL_ID = list.ID
        survey.Name = "Summer survey"
        survey.DueDt = New Date(2026, 6, 15)
        survey.TypeCd = "REGL"
        survey.PrintIn = False
        survey.Status = "A"
        survey.InsertStfpID = Clerk : survey.InsertDt = now : survey.ModifyStfpID = Clerk : survey.ModifyDt = now
        ds.PriceSurvey.AddPriceSurveyRow(survey)

        Dim surveyed = ds.SurveyVendor.NewSurveyVendorRow()
        surveyed.ID = Guid.NewGuid()
        surveyed.PS_ID = survey.ID
        surveyed.Vend_ID = CornerMarket
        surveyed.InsertStfpID = Clerk : surveyed.InsertDt = now : surveyed.ModifyStfpID = Clerk : surveyed.ModifyDt = now
        ds.SurveyVendor.AddSurveyVendorRow(surveyed)

        ' The returned tuple lets callers find these exact rows again, because their IDs are
        ' generated.
        ds.SavePriceSurveyDataset()
        Return (list.ID, survey.ID, surveyed.ID)
    End Function

End Class
