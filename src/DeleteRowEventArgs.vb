''' <summary>
''' Carries the row being deleted, a second DataRow held as a copy, and a Cancel flag that starts as
''' False.
''' </summary>
Public Class DeleteRowEventArgs
    Inherits EventArgs
    Public oDataRow As DataRow
    Public oDataRowCopy As DataRow
    Public Cancel As Boolean = False
End Class
