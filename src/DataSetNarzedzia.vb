Partial Public Class DataSetNarzedzia

    Partial Class konfiguracjaDataTable

    End Class

End Class
