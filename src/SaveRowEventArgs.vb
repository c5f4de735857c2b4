''' <summary>
''' Carries the DataRow being saved and a Cancel flag, which stays False until a handler sets it.
''' </summary>
Public Class SaveRowEventArgs
    Inherits EventArgs
    Public oDataRow As DataRow
    Public Cancel As Boolean = False
End Class
