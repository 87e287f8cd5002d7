Imports TALMEBEX.Services.VendorManagement.Datasets

''' <summary>
''' Shares the single database fixture. Each test reloads PeerGroupTraining.sql, so the seeded
''' vendors, peer-group records and trainings start the same every time.
''' </summary>
<Collection("Database")>
Public Class PeerGroupTrainingTests

    Private ReadOnly fixture As DatabaseFixture

    ''' <summary>
    ''' Vendor1 and Vendor2 must exist in the seeded data. Staff fills the audit columns of added
    ''' rows.
    ''' </summary>
    Private Shared ReadOnly Vendor1 As New Guid("A0000000-0000-0000-0000-000000000001")
    Private Shared ReadOnly Vendor2 As New Guid("A0000000-0000-0000-0000-000000000002")
    Private Shared ReadOnly Staff As New Guid("E0000000-0000-0000-0000-000000000001")

    Public Sub New(fixture As DatabaseFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Guid.ToString yields lowercase, so IDs are uppercased to match the expected literals. They
    ''' are sorted so the comparison ignores row order. Every table passed in needs an "ID" column.
    ''' </summary>
    Private Shared Function Ids(table As DataTable) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) r("ID").ToString().ToUpperInvariant()).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub FillVendorPeerGroup_LoadsOnlyThatVendorsRecords()
        fixture.Reset("PeerGroupTraining.sql")
        Dim ds As New VendorPeerGroupDataset()

        ' Only Vendor1's two peer-group records are expected, even though the data also holds
        ' records for other vendors.
        ds.FillVendorPeerGroup(Vendor1)

        Assert.Equal({"B0000000-0000-0000-0000-000000000001", "B0000000-0000-0000-0000-000000000002"}, Ids(ds.VendorPeerGroup))
        ' The column is named 50PercentIn, and an identifier cannot start with a digit, so the
        ' typed property gets a leading underscore.
        Assert.True(ds.VendorPeerGroup.FindByID(New Guid("B0000000-0000-0000-0000-000000000002"))._50PercentIn)
    End Sub

    <Fact>
    Public Sub SaveVendorPeerGroupDataset_WritesAddedChangedAndDeleted()
        fixture.Reset("PeerGroupTraining.sql")
        Dim ds As New VendorPeerGroupDataset()
        ds.FillVendorPeerGroup(Vendor1)
        Dim added As New Guid("B0000000-0000-0000-0000-000000000009")
        ' Added rows still need every column, including the audit ones. One column takes
        ' Guid.Empty rather than a real ID.
        ds.VendorPeerGroup.AddVendorPeerGroupRow(added, #6/1/2024#, Vendor1, "SMKT", False, "SNGL", 2, 1200, True, "URBN", Guid.Empty, Staff, #6/1/2024#, Staff, #6/1/2024#)
        ds.VendorPeerGroup.FindByID(New Guid("B0000000-0000-0000-0000-000000000001")).SqFootage = 4100
        ' The dataset now holds one added, one modified and one deleted row. A single save must
        ' apply all three.
        ds.VendorPeerGroup.FindByID(New Guid("B0000000-0000-0000-0000-000000000002")).Delete()

        ds.SaveVendorPeerGroupDataset()

        ' Ordering by ID makes Rows(0) the modified record and Rows(1) the added one. The deleted
        ' record no longer appears.
        Dim saved = fixture.Query("SELECT ID, SqFootage, [50PercentIn] FROM VendorPGFactors WHERE Vend_ID = 'A0000000-0000-0000-0000-000000000001' ORDER BY ID")
        Assert.Equal({"B0000000-0000-0000-0000-000000000001", "B0000000-0000-0000-0000-000000000009"}, Ids(saved))
        Assert.Equal(4100, CInt(saved.Rows(0)("SqFootage")))
        Assert.True(CBool(saved.Rows(1)("50PercentIn")))
        ' A third vendor's record is expected to survive, showing that the save touched only
        ' Vendor1's rows.
        Assert.Equal(1, fixture.Query("SELECT ID FROM VendorPGFactors WHERE Vend_ID = 'A0000000-0000-0000-0000-000000000003'").Rows.Count)
    End Sub

    <Fact>
    Public Sub GetVGroupTrainingDataset_LoadsEveryVendorAndOnlyThatVendorsTrainings()
        fixture.Reset("PeerGroupTraining.sql")
        Dim ds As New GroupTrainingDataset()

        ' The method returns the dataset it filled. TVendor holds every vendor, while the training
        ' tables hold only Vendor1's rows.
        Assert.Same(ds, ds.GetVGroupTrainingDataset(Vendor1))

        Assert.Equal(3, ds.TVendor.Count)
        Assert.Equal({"C0000000-0000-0000-0000-000000000001", "C0000000-0000-0000-0000-000000000002"}, Ids(ds.Training))
        Assert.Equal({"D1000000-0000-0000-0000-000000000001", "D1000000-0000-0000-0000-000000000002"}, Ids(ds.TrainingMethod))
        Assert.Equal({"D2000000-0000-0000-0000-000000000001", "D2000000-0000-0000-0000-000000000002"}, Ids(ds.TrainingContent))
    End Sub

    <Fact>
    Public Sub FillVendorTrainingDataset_HoldsTheVendorsAndNoTraining()
        fixture.Reset("PeerGroupTraining.sql")
        Dim ds As New GroupTrainingDataset()

        ' This fill loads the vendor list alone, so all three training tables stay empty.
        ds.FillVendorTrainingDataset()

        Assert.Equal(3, ds.TVendor.Count)
        Assert.Equal(0, ds.Training.Count)
        Assert.Equal(0, ds.TrainingMethod.Count)
        Assert.Equal(0, ds.TrainingContent.Count)
    End Sub

    <Fact>
    Public Sub SaveVGroupTrainingDataset_WritesThenDeletesATrainingWithItsChildren()
        fixture.Reset("PeerGroupTraining.sql")
        Dim ds As New GroupTrainingDataset()
        ds.GetVGroupTrainingDataset(Vendor2)
        Dim trainingId As New Guid("C0000000-0000-0000-0000-000000000009")
        ' Method and content rows take the training row object. Their VT_ID therefore becomes
        ' trainingId, which the children filter below relies on.
        Dim training = ds.Training.AddTrainingRow(trainingId, Vendor2, #6/1/2024#, True, False, #6/5/2024#, "ANNU", "Refresher", #6/5/2024#, "Group session", 4, False, Staff, #6/1/2024#, Staff, #6/1/2024#)
        Dim method = ds.TrainingMethod.AddTrainingMethodRow(New Guid("D1000000-0000-0000-0000-000000000009"), training, "WEBN", Staff, #6/1/2024#)
        Dim content = ds.TrainingContent.AddTrainingContentRow(New Guid("D2000000-0000-0000-0000-000000000009"), training, "FOOD", Staff, #6/1/2024#)

        ' One save is expected to write the training and both child rows.
        ds.SaveVGroupTrainingDataset()

        Const children As String = " WHERE VT_ID = 'C0000000-0000-0000-0000-000000000009'"
        Assert.Equal(1, fixture.Query("SELECT ID FROM VendorTraining WHERE ID = 'C0000000-0000-0000-0000-000000000009'").Rows.Count)
        Assert.Equal(1, fixture.Query("SELECT ID FROM TrainingMethod" & children).Rows.Count)
        Assert.Equal(1, fixture.Query("SELECT ID FROM TrainingContent" & children).Rows.Count)

        ' Children are deleted before their training, and one save removes all three. Vendor2's
        ' seeded training must still be there afterwards.
        method.Delete()
        content.Delete()
        training.Delete()
        ds.SaveVGroupTrainingDataset()

        Assert.Equal(0, fixture.Query("SELECT ID FROM VendorTraining WHERE ID = 'C0000000-0000-0000-0000-000000000009'").Rows.Count)
        Assert.Equal(0, fixture.Query("SELECT ID FROM TrainingMethod" & children).Rows.Count)
        Assert.Equal(0, fixture.Query("SELECT ID FROM TrainingContent" & children).Rows.Count)
        Assert.Equal(1, fixture.Query("SELECT ID FROM VendorTraining WHERE Vend_ID = 'A0000000-0000-0000-0000-000000000002'").Rows.Count)
    End Sub

End Class
