''' <summary>
''' Fills three read-only datasets from ReadOnlyLists.sql and checks that each parent row reaches
''' its child rows through the dataset relations. Each test reloads the data, calls one fill method,
''' and reads parents by index. That relies on parents arriving sorted by name, while child cities
''' are sorted in the test before comparing. The second parent of each kind has no children, so its
''' relation accessors must return empty arrays.
''' </summary>
<Collection("Database")>
Public Class ReadOnlyDatasetTests
    Private ReadOnly fixture As DatabaseFixture

    Public Sub New(fixture As DatabaseFixture)
        Me.fixture = fixture
    End Sub

    <Fact>
    Public Sub FillChainsDataset_LoadsChainsAndLinksTheirAddressesAndContacts()
        fixture.Reset("ReadOnlyLists.sql")
        Dim ds As New ChainsDatasetReadOnly()

        ds.FillChainsDataset()

        ' No sort is applied here, so the assertion also checks that chains arrive in name order.
        ' That order makes index 0 the chain with the addresses.
        Assert.Equal({"Apex Foods", "Zenith Markets"}, ds.VendorChainReadOnly.Select(Function(r) r.Name))
        Dim apex = ds.VendorChainReadOnly(0)
        ' FFChainID is compared as a Byte, so the expected value is converted with CByte.
        Assert.Equal(CByte(7), apex.FFChainID)
        Assert.Equal({"Buffalo", "Rochester"}, apex.GetChainAddressReadOnlyRows().Select(Function(a) a.City).OrderBy(Function(c) c))
        Assert.Equal("Baker", apex.GetChainContactReadOnlyRows().Single().LastName)
        Assert.Empty(ds.VendorChainReadOnly(1).GetChainAddressReadOnlyRows())
        Assert.Empty(ds.VendorChainReadOnly(1).GetChainContactReadOnlyRows())
    End Sub

    <Fact>
    Public Sub FillOwnersDataset_LoadsOwnersAndLinksTheirAddressesAndContacts()
        fixture.Reset("ReadOnlyLists.sql")
        Dim ds As New OwnerDatasetReadOnly()

        ds.FillOwnersDataset()

        Assert.Equal({"Adams Grocers", "Zeller Holdings"}, ds.VendorOwnerReadOnly.Select(Function(r) r.Name))
        Dim adams = ds.VendorOwnerReadOnly(0)
        Assert.Equal({"Albany", "Troy"}, adams.GetOwnerAddressReadOnlyRows().Select(Function(a) a.City).OrderBy(Function(c) c))
        Assert.Equal("Ruth", adams.GetOwnerContactReadOnlyRows().Single().FirstName)
        Assert.Empty(ds.VendorOwnerReadOnly(1).GetOwnerAddressReadOnlyRows())
        Assert.Empty(ds.VendorOwnerReadOnly(1).GetOwnerContactReadOnlyRows())
    End Sub

    <Fact>
    Public Sub FillWholesalersDataset_LoadsWholesalersAndLinksTheirAddresses()
        fixture.Reset("ReadOnlyLists.sql")
        Dim ds As New WholesalerDatasetReadOnly()

        ds.FillWholesalersDataset()

        Assert.Equal({"Acme Distributors", "Zone Supply"}, ds.WholesalerReadOnly.Select(Function(r) r.Name))
        Dim acme = ds.WholesalerReadOnly(0)
        Assert.True(acme.FormulaIn)
        Assert.Equal({"Rome", "Utica"}, acme.GetWholesalerAddressReadOnlyRows().Select(Function(a) a.City).OrderBy(Function(c) c))
        Assert.Empty(ds.WholesalerReadOnly(1).GetWholesalerAddressReadOnlyRows())
    End Sub
End Class
