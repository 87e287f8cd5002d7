' Loads vendor and training data into this typed dataset through generated table adapters, and
' writes training changes back. The vendor table is always filled in full, while trainings, their
' methods and their contents are filled for one Guid, either the caller's id or Guid.Empty. Saving
' touches only the three training tables and splits each table's changes by row state, so
' deletions and additions or edits reach the database in separate, ordered passes.
Partial Class GroupTrainingDataset
    Partial Public Class TVendorDataTable

    End Class

    Partial Public Class TrainingDataTable

    End Class

    Partial Public Class TrainingContentDataTable

    End Class

    Partial Public Class TrainingMethodDataTable

    End Class

    Partial Public Class TVendorRow

    End Class

    Partial Public Class TrainingRow

    End Class

    Partial Public Class TrainingContentRow

    End Class

    Partial Public Class TrainingMethodRow

    End Class

    ''' <summary>
    ''' Fills the vendor table in full and the other three tables for Id, then returns this same
    ''' instance rather than a new DataSet.
    ''' </summary>
    Public Function GetVGroupTrainingDataset(ByVal Id As Guid) As DataSet

        Dim TVendorTA As New GroupTrainingDatasetTableAdapters.TVendorTableAdapter()
        Dim TrainingTA As New GroupTrainingDatasetTableAdapters.TrainingTableAdapter()
        Dim TrainingMethodTA As New GroupTrainingDatasetTableAdapters.TrainingMethodTableAdapter()
        Dim TrainingContentTA As New GroupTrainingDatasetTableAdapters.TrainingContentTableAdapter()

        TVendorTA.GetVendors(TVendor)
        TrainingTA.GetVendorTrainings(Training, Id)
        TrainingMethodTA.GetVendorTrainingMethods(TrainingMethod, Id)
        TrainingContentTA.GetVendorTrainingContents(TrainingContent, Id)

        Return Me
    End Function

    Public Sub FillVendorTrainingDataset()

        Dim TVendorTA As New GroupTrainingDatasetTableAdapters.TVendorTableAdapter()
        Dim TrainingTA As New GroupTrainingDatasetTableAdapters.TrainingTableAdapter()
        Dim TrainingMethodTA As New GroupTrainingDatasetTableAdapters.TrainingMethodTableAdapter()
        Dim TrainingContentTA As New GroupTrainingDatasetTableAdapters.TrainingContentTableAdapter()

        TVendorTA.GetVendors(TVendor)
        ' This is the same fill as GetVGroupTrainingDataset, but it passes Guid.Empty as the id to
        ' the three training queries and returns nothing.
        TrainingTA.GetVendorTrainings(Training, Guid.Empty)
        TrainingMethodTA.GetVendorTrainingMethods(TrainingMethod, Guid.Empty)
        TrainingContentTA.GetVendorTrainingContents(TrainingContent, Guid.Empty)

    End Sub

    Public Sub SaveVGroupTrainingDataset()

        Dim ChangedRows() As DataRow

        Dim TVendorTA As New GroupTrainingDatasetTableAdapters.TVendorTableAdapter()
        Dim TrainingTA As New GroupTrainingDatasetTableAdapters.TrainingTableAdapter()
        Dim TrainingContentTA As New GroupTrainingDatasetTableAdapters.TrainingContentTableAdapter()
        Dim TrainingMethodTA As New GroupTrainingDatasetTableAdapters.TrainingMethodTableAdapter()

        ' Deletions go first, child tables before Training, which is the reverse of the add and
        ' edit pass below, so Training rows are written before and removed after the method and
        ' content rows.
        ChangedRows = Me.TrainingMethod.Select(Nothing, Nothing, DataViewRowState.Deleted)
        TrainingMethodTA.Update(ChangedRows)
        ChangedRows = Me.TrainingContent.Select(Nothing, Nothing, DataViewRowState.Deleted)
        TrainingContentTA.Update(ChangedRows)
        ChangedRows = Me.Training.Select(Nothing, Nothing, DataViewRowState.Deleted)
        TrainingTA.Update(ChangedRows)

        ' Added Or ModifiedCurrent picks new and edited rows together and leaves out unchanged and
        ' deleted rows, since deletions were already sent above.
        ChangedRows = Me.Training.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        TrainingTA.Update(ChangedRows)
        ChangedRows = Me.TrainingContent.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        TrainingContentTA.Update(ChangedRows)
        ChangedRows = Me.TrainingMethod.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        TrainingMethodTA.Update(ChangedRows)

    End Sub

End Class
