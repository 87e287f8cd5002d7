' Loads one vendor's VendorPeerGroup rows through a table adapter and saves pending row changes
' back in two batches.
Partial Class VendorPeerGroupDataset

    Public Sub FillVendorPeerGroup(ByVal id As Guid)

        Dim vendorPeerGroupTableAdapter As New VendorPeerGroupDatasetTableAdapters.VendorPeerGroupTableAdapter()

        vendorPeerGroupTableAdapter.FillByVendorID(Me.VendorPeerGroup, id)

    End Sub

    Public Overridable Sub SaveVendorPeerGroupDataset()

        Dim vendorPeerGroupTableAdapter As New VendorPeerGroupDatasetTableAdapters.VendorPeerGroupTableAdapter()

        ' Deleted rows go first, in their own Update call, ahead of inserts and edits.
        Dim deleteRows() As DataRow = Me.VendorPeerGroup.Select(Nothing, Nothing, DataViewRowState.Deleted)

        vendorPeerGroupTableAdapter.Update(deleteRows)

        ' Added Or ModifiedCurrent picks new and edited rows, and unchanged rows are skipped.
        Dim modifiedRows() As DataRow = Me.VendorPeerGroup.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)

        vendorPeerGroupTableAdapter.Update(modifiedRows)

    End Sub

End Class
