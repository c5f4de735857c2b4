''' <summary>
''' Combo box grid column whose only constructor defers entirely to the base column.
''' </summary>
Public Class myDataGridViewComboBoxColumn
    Inherits DataGridViewComboBoxColumn

    Public Sub New()
        MyBase.New()
    End Sub

End Class
