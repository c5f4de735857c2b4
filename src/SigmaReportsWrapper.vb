''' <summary>
''' Wraps the SigmaReports window of local reports: the tree of report definitions found in the
''' given folder, run against the program's connection.
''' </summary>
Public Class SigmaReportsWrapper

    Private oOkno As SigmaReports.ReportTreeForm

    Public Sub New(ByVal par_owner As Form, ByVal par_katalog As String, ByVal par_polaczenie As SqlClient.SqlConnection)
        oOkno = New SigmaReports.ReportTreeForm(par_katalog, par_polaczenie)
        oOkno.Icon = par_owner.Icon
    End Sub

    Public ReadOnly Property oForm As Form
        Get
            Return oOkno
        End Get
    End Property

    Public Sub show()
        oOkno.Show()
    End Sub

    Public Sub expandAll()
        oOkno.ExpandAll()
    End Sub

End Class
