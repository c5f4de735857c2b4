Partial Class FormDokumentyEdycja
    Inherits System.Windows.Forms.Form

End Class
