Imports TALMEBEX.Services.VendorManagement.Datasets

' Lists every owner with its addresses and contacts, read through OwnerDatasetReadOnly
' from the database in the library's WICConnectionString setting.
Module Program
    Sub Main()
        Dim owners As New OwnerDatasetReadOnly()
        ' The dataset is filled here, before the loops below read its tables and relations.
        owners.FillOwnersDataset()

        For Each owner As OwnerDatasetReadOnly.VendorOwnerReadOnlyRow In owners.VendorOwnerReadOnly
            Console.WriteLine($"{owner.Name} ({owner.OwnershipTypeCd}, status {owner.Status})")
            ' Addresses and contacts come through the typed rows' child-row accessors, so each
            ' owner prints only its own.
            For Each address As OwnerDatasetReadOnly.OwnerAddressReadOnlyRow In owner.GetOwnerAddressReadOnlyRows()
                ' The null test comes before the read because a typed row's getter throws on a
                ' null by default. A missing first line drops the street and its comma.
                Dim street As String = If(address.IsStreetAddrLine1Null(), "", address.StreetAddrLine1 & ", ")
                Console.WriteLine($"  Address: {street}{address.City}, {address.State} {address.ZipCode}")
            Next
            For Each contact As OwnerDatasetReadOnly.OwnerContactReadOnlyRow In owner.GetOwnerContactReadOnlyRows()
                Console.WriteLine($"  Contact: {contact.FirstName} {contact.LastName}")
            Next
        Next
    End Sub
End Module
