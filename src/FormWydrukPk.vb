''' <summary>
''' Shows a Windows Forms report viewer for one document identified by id_dokument. The constructor
''' stores the ids and permissions and points both table adapters at the connection from
''' Stan.oBazaDanych. On Shown, the form loads company data and then fills the document data and
''' passes id_dokument as a report parameter. Drillthrough clicks open a FormTeksty dialog instead
''' of navigating inside the report.
''' </summary>
Public Class FormWydrukPk

    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim id_dokument As Integer = 0
    Dim uprawnienia As Funkcje.Uprawnienia

    Public Sub New(par_id_okres_bilansowy As Integer, par_id_okres As Integer, par_id_dokument As Integer, par_uprawnienia As Object)

        ' TO jest wymagane przez projektanta.
        InitializeComponent()

        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        id_dokument = par_id_dokument
        ' CType throws here if par_uprawnienia is not a Funkcje.Uprawnienia, so callers must pass
        ' that type.
        uprawnienia = CType(par_uprawnienia, Funkcje.Uprawnienia)

        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wydruk_pkTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wydruk_pkTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Laduj_dane()

        Try

            Funkcje.Message_Connecting()

            Fk_wspolne_dane_firmyTableAdapter.Fill(DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' On failure the company table stays empty, but Shown still goes on to build the
            ' report.
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub Przygotuj_Raport()

        Try

            ReportViewer1.Clear()

            Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

            ' The fill must run before SetParameters and RefreshReport so the report renders this
            ' document's rows.
            Fk_wydruk_pkTableAdapter.Fill(DataSetDzienniki.fk_wydruk_pk, id_dokument)

            ' Ustawiamy parametry dla raportu
            Dim parameter(0) As Microsoft.Reporting.WinForms.ReportParameter
            parameter(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_dokument", Trim(id_dokument.ToString), False)
            ReportViewer1.LocalReport.SetParameters(parameter)
            ReportViewer1.RefreshReport()

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' The waiting message is cleared first so it is not left showing behind the error box.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub

    Private Sub FormWydrukKpKw_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        Laduj_dane()

        Przygotuj_Raport()

    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' The report path is passed as both of the first two arguments, together with the edit
        ' permission.
        Dim oForm As New FormTeksty(e.ReportPath, e.ReportPath, uprawnienia.edycja)
        oForm.ShowDialog()
        oForm.Dispose()

        ' Cancelling stops the viewer from opening the drillthrough report, so only the dialog is
        ' shown.
        e.Cancel = True

    End Sub
End Class
