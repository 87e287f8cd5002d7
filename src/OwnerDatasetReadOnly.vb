' Loads this read-only dataset by creating one table adapter per table and handing each the
' matching table of this instance, in the order owners, addresses, then contacts.
Partial Class OwnerDatasetReadOnly
    Public Sub FillOwnersDataset()
        Dim owners As TALMEBEX.Services.VendorManagement.Datasets.OwnerDatasetReadOnlyTableAdapters.VendorOwnerReadOnlyTableAdapter = _
            New TALMEBEX.Services.VendorManagement.Datasets.OwnerDatasetReadOnlyTableAdapters.VendorOwnerReadOnlyTableAdapter()
        ' Each adapter is created here and used once, with no connection or transaction shared
        ' between the three loads.
        owners.GetOwners(Me.VendorOwnerReadOnly)

        Dim ownerAddress As TALMEBEX.Services.VendorManagement.Datasets.OwnerDatasetReadOnlyTableAdapters.OwnerAddressReadOnlyTableAdapter = _
            New TALMEBEX.Services.VendorManagement.Datasets.OwnerDatasetReadOnlyTableAdapters.OwnerAddressReadOnlyTableAdapter()
        ownerAddress.GetOwnerAddresses(Me.OwnerAddressReadOnly)

        Dim ownerContact As TALMEBEX.Services.VendorManagement.Datasets.OwnerDatasetReadOnlyTableAdapters.OwnerContactReadOnlyTableAdapter = _
                New TALMEBEX.Services.VendorManagement.Datasets.OwnerDatasetReadOnlyTableAdapters.OwnerContactReadOnlyTableAdapter()
        ' Contacts load last, after both earlier calls have returned.
        ownerContact.GetOwnerContacts(Me.OwnerContactReadOnly)

    End Sub

End Class
