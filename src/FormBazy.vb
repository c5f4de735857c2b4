''' <summary>
''' Choice of one connection profile when Konfiguracja.xml holds several; indeks is the 0-based
''' position of the chosen one.
''' </summary>
Public Class FormBazy
    Public indeks As Integer = -1

    Public Sub New(ByVal lista As List(Of String))
        InitializeComponent()
        MyListBoxBazy.DataSource = lista
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click, MyListBoxBazy.DoubleClick
        indeks = MyListBoxBazy.SelectedIndex
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
