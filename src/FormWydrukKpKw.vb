''' <summary>
''' Shows a report preview of one document, chosen by the id given to the constructor, in a
''' ReportViewer. The constructor stores the ids and permissions and points both table adapters at
''' the shared connection before any fill. Once the form is shown, company data is loaded first and
''' the report is prepared after it. A drillthrough click opens a modal text window instead of the
''' viewer's own navigation.
''' </summary>
Public Class FormWydrukKpKw
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim id_dokument As Integer = 0
    Dim uprawnienia As Funkcje.Uprawnienia
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_id_dokument As Integer, ByVal par_uprawnienia As Object)

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        id_dokument = par_id_dokument

        uprawnienia = par_uprawnienia

        ' Connections are set here so that both Fill calls later in the form use the shared
        ' database connection.
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        Fk_wydruk_kpkwTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wydruk_kpkwTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub
    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Errors are only reported, not rethrown, so Przygotuj_Raport still runs after a failed load.
    ''' </summary>
    Private Sub Laduj_dane()
        Try

            Funkcje.Message_Connecting()
            Fk_wspolne_dane_firmyTableAdapter.Fill(DataSetWspolne.fk_wspolne_dane_firmy)
            Funkcje.Message_Clear()

        Catch ex As Exception
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub Przygotuj_Raport()
        Try
            ReportViewer1.Clear()

            Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
            Fk_wydruk_kpkwTableAdapter.Fill(DataSetDzienniki.fk_wydruk_kpkw, id_dokument)

            ' Only the first character of the setting is checked, ignoring case: "tak" or "T"
            ' picks the second layout, and any other value picks the default one.
            If UCase(Mid(Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("drukowac_kopie_kpkw"), 1, 1)) = "T" Then
                ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Dokument_KPKW2.rdlc"
            Else
                ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Dokument_KPKW.rdlc"
            End If

            ' The upper bound is 0, so this array holds exactly one parameter.
            Dim reportParams(0) As Microsoft.Reporting.WinForms.ReportParameter
            reportParams(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_dokument", Trim(id_dokument.ToString), False)

            ReportViewer1.LocalReport.SetParameters(reportParams)

            ReportViewer1.RefreshReport()

            Funkcje.Message_Clear()

        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    ''' <summary>
    ''' This runs on Shown, after the form is visible, so the waiting messages can appear while data
    ''' loads.
    ''' </summary>
    Private Sub FormWydrukKpKw_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Laduj_dane()
        Me.Przygotuj_Raport()
    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        Dim okno As FormTeksty = New FormTeksty(e.ReportPath, e.ReportPath, uprawnienia.edycja)
        okno.ShowDialog()
        okno.Dispose()
        ' Cancelling stops the viewer from opening the drillthrough report itself.
        e.Cancel = True

    End Sub
End Class
