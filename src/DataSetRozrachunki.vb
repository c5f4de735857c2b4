Partial Class DataSetRozrachunki
End Class
