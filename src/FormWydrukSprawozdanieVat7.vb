' Builds and shows the VAT7 report for one balance period and a month chosen in a combo box. The
' constructor stores the period ids and points every table adapter, and the shared SQL helper, at
' the application's database connection. On load, the lookup tables and the user's permissions for
' this form are read. The prepare button fills the report's dataset and passes three parameters to
' the local report. A drillthrough in the viewer opens a definition dialog instead, and that
' dialog can ask for the report to be rebuilt.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukSprawozdanieVat7

    ''' <summary>
    ''' Key used to look up this user's permissions for the form in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "SPRAWOZDANIA_VAT7"
    Private uprawnienia As Funkcje.Uprawnienia

    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Declared without a type, so it is an Object; it is only passed on to the definition dialog.
    ''' </summary>
    Private symbol = "VAT7_2009"

    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)


        InitializeComponent()

        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        ' Must run before Load, because Laduj_dane queries permissions through Funkcje.SQL.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_sprawozdania_funkcja_vat7_2009TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Laduj_dane()

        'ustawiam comboBox na biezacy okres
        myComboBoxMiesiac.SelectedValue = id_okres

    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Only months of the balance period given to the constructor are listed.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' With no data or permissions loaded, the report cannot be prepared.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub


    Private Sub Oblicz()
        Try
            ' Viewing permission is required.
            If uprawnienia.przegladanie Then

                ReportViewer1.Clear()

                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                Try
                    ' The report data comes from the selected month; a failure here is reported,
                    ' and the steps below still run.
                    Me.Fk_sprawozdania_funkcja_vat7_2009TableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2009,
                                                                           id_okres_bilansowy,
                                                                           myComboBoxMiesiac.SelectedValue)

                Catch ex As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try

                'wstawiam parametry
                Dim parameters(2) As ReportParameter
                ' The array has upper bound 2, so it holds three parameters; False keeps each one
                ' out of the viewer's prompt area.
                parameters(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                parameters(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parameters(2) = New ReportParameter("dozwolona_konfiguracja", "1", False)

                ReportViewer1.LocalReport.SetParameters(parameters)

                ReportViewer1.RefreshReport()

                Stan.oMdiForm.WyswietlKomunikat("", 0)

            Else ' dialog z komunikatem
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Clears the waiting message so it is not left on screen after a failure.
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")
        End Try
    End Sub


    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' Receives the period given to the constructor, not the month selected in the combo.
        Dim oFormSprawozdaniaDefinicja As New FormSprawozdaniaDefinicja(id_okres_bilansowy,
                                                                         id_okres,
                                                                         symbol,
                                                                         e.ReportPath,
                                                                         Me.Text,
                                                                         uprawnienia.edycja,
                                                                         FormSprawozdaniaDefinicja.TypyDanych.Definicje,
                                                                         "")
        ' When the dialog raises Oblicz, the report is rebuilt with the current settings.
        AddHandler oFormSprawozdaniaDefinicja.Oblicz, AddressOf ObliczHandler
        oFormSprawozdaniaDefinicja.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        oFormSprawozdaniaDefinicja.Dispose()
        ' Cancels the viewer's own drillthrough navigation, so only the dialog is shown.
        e.Cancel = True
    End Sub

    Private Sub ObliczHandler(ByVal sender As Object, ByVal e As EventArgs)
        Oblicz()
    End Sub
End Class
