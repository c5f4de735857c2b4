Partial Class DataSetDokumentyEdycja
End Class
