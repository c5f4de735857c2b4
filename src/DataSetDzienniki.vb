Partial Class DataSetDzienniki
    Partial Class fk_wydruk_dziennikowDataTable

    End Class

    Partial Class dziennikiDataTable

    End Class

End Class
