Partial Class DataSetKontaObroty
    Partial Class fk_sumy_kontDataTable

    End Class

End Class
