''' <summary>
''' Displays two marker tables from the shared database connection as read-only grids, and the
''' constructor shows the form itself. On load, both adapters are bound to the shared connection and
''' filled, and the grids are locked against user edits and new rows. Each row validation discards
''' pending table changes, so grid values never stay in the dataset.
''' </summary>
Public Class FormZnaczniki
    Public Sub New()
        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()
        ' Dodaj dowolny kod inicjowania po wywołaniu funkcji InitializeComponent().
        Me.Show()

    End Sub
    Private Sub FormZnaczniki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Adapters must use the shared connection before Fill runs.
        Znaczniki_bilansoweTableAdapter1.Connection = Stan.oBazaDanych.ConnectionObject
        Znaczniki_podatkoweTableAdapter1.Connection = Stan.oBazaDanych.ConnectionObject

        Me.Znaczniki_bilansoweTableAdapter1.Fill(Me.DataSetKontaWykaz.znaczniki_bilansowe)
        Me.Znaczniki_podatkoweTableAdapter1.Fill(Me.DataSetKontaWykaz.znaczniki_podatkowe)

        ' New rows then get empty strings instead of DBNull.
        For Each r As DataColumn In Me.DataSetKontaWykaz.znaczniki_bilansowe.Columns
            r.DefaultValue = ""
        Next

        For Each r As DataColumn In Me.DataSetKontaWykaz.znaczniki_podatkowe.Columns
            r.DefaultValue = ""
        Next


        ' Cells enter edit mode only when code calls BeginEdit.
        Me.BilansoweDataGridView.EditMode = DataGridViewEditMode.EditProgrammatically
        Me.BilansoweDataGridView.AllowUserToAddRows = False

        Me.PodatkoweDataGridView.EditMode = DataGridViewEditMode.EditProgrammatically
        Me.PodatkoweDataGridView.AllowUserToAddRows = False

    End Sub

    Private Sub BilansoweDataGridView_RowValidated(sender As Object, e As DataGridViewCellEventArgs) Handles BilansoweDataGridView.RowValidated
        ' Rolls back every row of the table, not only the validated one.
        Me.DataSetKontaWykaz.znaczniki_bilansowe.RejectChanges()
    End Sub

    Private Sub PodatkoweDataGridView_RowValidated(sender As Object, e As DataGridViewCellEventArgs) Handles PodatkoweDataGridView.RowValidated
        Me.DataSetKontaWykaz.znaczniki_podatkowe.RejectChanges()
    End Sub

    Private Sub FormZnaczniki_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Forces the close even if an earlier handler cancelled it.
        e.Cancel = False
    End Sub
End Class
