Partial Class DataSetKontaTransakcje
End Class
