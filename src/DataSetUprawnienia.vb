Partial Class DataSetUprawnienia
End Class
