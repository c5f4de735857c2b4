''' <summary>
''' A form that builds a report for one month of a balance period chosen by the caller. The
''' constructor stores both period ids and points every data adapter at the shared database
''' connection. Load reads the user's permissions and fills the period and header tables, then
''' preselects the month. The button, or a callback from the drill-through dialog, runs Oblicz,
''' which fills the report data, passes seven parameters and refreshes the viewer.
''' </summary>
Public Class FormWydrukSprawozdanieRzsk

    ''' <summary>
    ''' Permission signature sent to the permission lookup in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "SPRAWOZDANIA_RZSK"
    ''' <summary>
    ''' Set only in Laduj_dane; Oblicz and the drill-through handler read its flags.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Symbol handed to the definition dialog on drill-through.
    ''' </summary>
    Dim symbol = "RZSK"

    'Konstruktory
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        ' Connections must be assigned here, before Load runs any Fill.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_sprawozdania_rzskTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        ' Only the report adapter gets the longer timeout, since its Fill does the calculation.
        Fk_sprawozdania_rzskTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' Runs after the months are loaded, so the preset id can match one of the items just
        ' filled.
        myComboBoxMiesiac.SelectedValue = id_okres

    End Sub

    Private Sub Laduj_dane()
        Try
            'Okno połączenia
            Funkcje.Message_Connecting()

            'uprawnienia-----------------------------------------------------------------------------
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            'Zakłądka "PARAMETRY"--------------------------------------------------------------------
            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Months are limited to the balance period passed to the constructor.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            '1)fk_wspolne_naglowek_wydrukow
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)

            'Okno połaczenia
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' If any load step fails, the button is disabled so Oblicz cannot run without
            ' permissions or header rows.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        'Oblicz
        Oblicz()

    End Sub

    Private Sub Oblicz()
        Try
            ' Without the viewing flag only a message is shown and the viewer is left unchanged.
            If uprawnienia.przegladanie = True Then
                ' If the Fill below throws, these stay -1 and are still sent as
                ' id_okres_bilansowy2 and id_okres2.
                Dim return_id_okres_bilansowy = -1
                Dim return_id_okres = -1
                ReportViewer1.Clear()
                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                ' A failed Fill shows its own error, but the parameters are still set and the
                ' viewer still refreshes.
                Try
                    Fk_sprawozdania_rzskTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_rzsk, id_okres_bilansowy, myComboBoxMiesiac.SelectedValue, return_id_okres_bilansowy, return_id_okres)
                Catch ex2 As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !")
                End Try
                'użytkownicy + parametry wydruku
                Dim parameters1(6) As Microsoft.Reporting.WinForms.ReportParameter
                ' The array declared with upper bound 6 holds seven entries, and all of them are
                ' filled. The third argument False hides each parameter from the viewer's prompt
                ' area.
                parameters1(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy1", Trim(id_okres_bilansowy.ToString), False)
                parameters1(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres1", myComboBoxMiesiac.SelectedValue.ToString, False)
                parameters1(2) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy2", Trim(return_id_okres_bilansowy.ToString), False)
                parameters1(3) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres2", Trim(return_id_okres.ToString), False)
                ' Header texts come from the first row. If that table is empty, Rows(0) throws and
                ' the outer handler reports the error.
                parameters1(4) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                parameters1(5) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
                parameters1(6) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)
                Me.ReportViewer1.LocalReport.SetParameters(parameters1)

                'Zakłądka "PODGLĄD"------------------------------------------------------------------------
                ReportViewer1.RefreshReport()
                ' Clears the status message once the refresh has been started.
                Stan.oMdiForm.WyswietlKomunikat("", 0)

            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Clears the status message on failure too, so it does not stay on screen.
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")
        End Try

    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' The dialog gets the constructor's id_okres, not the month currently picked in the combo
        ' box.
        Using form = New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, e.ReportPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
            ' The dialog can raise Oblicz while it is still open, which rebuilds the report behind
            ' it.
            AddHandler form.Oblicz, AddressOf ObliczHandler
            form.ShowDialog()
        End Using
        ' Cancelling stops the viewer's own drill-through navigation, because the dialog takes its
        ' place.
        e.Cancel = True
    End Sub

    Private Sub ObliczHandler(ByVal sender As Object, ByVal e As EventArgs)
        Oblicz()
    End Sub

End Class
