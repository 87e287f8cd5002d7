Partial Class ChainsDatasetReadOnly
End Class
