''' <summary>
''' Carries the DataGridViewCell being validated and a Cancel flag, which starts as False.
''' </summary>
Public Class ValidatingRowsCellEventArgs
    Inherits EventArgs
    Public oDataGridViewCell As DataGridViewCell
    Public Cancel As Boolean = False
End Class
