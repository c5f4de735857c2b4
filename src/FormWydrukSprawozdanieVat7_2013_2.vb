' Prepares and shows a VAT-7 report for one balance period and a month the user picks. The
' constructor stores the period ids and gives every table adapter the shared database connection.
' Load then reads the user's permissions and fills the period, month and company lookups. The
' button, or the definition dialog opened on drill-through, calls Oblicz. Oblicz fills the report
' data and refreshes the ReportViewer with three parameters.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukSprawozdanieVat7_2013_2

    ''' <summary>
    ''' Form key passed to the permission lookup in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "SPRAWOZDANIA_VAT7"
    Private uprawnienia As Funkcje.Uprawnienia

    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Passed to the definition dialog on drill-through.
    ''' </summary>
    Private symbol = "VAT7_2013_2"

    Public Sub New(ByVal par_id_okres_bilansowy As Integer,
    ByVal par_id_okres As Integer)

        ' Ta wywołana metoda jest wymagana przez Projektanta.
        InitializeComponent()

        ' Dodaj wszelkie inicjowanie po wywołaniu metody InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Connections must be assigned here, before Load runs Laduj_dane and fills the adapters.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_sprawozdania_funkcja_vat7_2013_2TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' Set after Laduj_dane so the month list already holds its items when the initial month is
        ' selected.
        myComboBoxMiesiac.SelectedValue = id_okres
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' Oblicz and the drill-through read these permissions, so they are decoded before any
            ' report can be prepared.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' Any load failure disables the button, so Oblicz cannot be started from it with
            ' unfilled lookups.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
            Exit Sub
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click

        Oblicz()

    End Sub

    Private Sub Oblicz()
        Try
            If uprawnienia.przegladanie Then

                ReportViewer1.Clear()

                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                Try
                    ' A failure here shows an error, but execution continues, so the report still
                    ' refreshes with whatever the data set holds.
                    Me.Fk_sprawozdania_funkcja_vat7_2013_2TableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2013_2, id_okres_bilansowy, CInt(myComboBoxMiesiac.SelectedValue))
                Catch ex As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try

                ' The upper bound is 2, so the array holds three parameters, indices 0 to 2.
                Dim Parametry(2) As Microsoft.Reporting.WinForms.ReportParameter
                Parametry(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' The month comes from the combo box, not the id_okres field, so the user's
                ' current choice drives the report.
                Parametry(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                Parametry(2) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)
                Me.ReportViewer1.LocalReport.SetParameters(Parametry)

                Me.ReportViewer1.RefreshReport()

                Stan.oMdiForm.WyswietlKomunikat("", 0)

            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")
            Exit Sub
        End Try
    End Sub

    Private Sub ReportViewer1_Drillthrough(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' Uses the id_okres field, which holds the month passed to the constructor, not the month
        ' now selected.
        Dim fFormSprawozdaniaDefinicja = New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, CStr(symbol), e.ReportPath, Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        ' The handler is attached only while the dialog is open, so the dialog's Oblicz event
        ' rebuilds this report.
        AddHandler fFormSprawozdaniaDefinicja.Oblicz, AddressOf ObliczHandler
        fFormSprawozdaniaDefinicja.ShowDialog()
        RemoveHandler fFormSprawozdaniaDefinicja.Oblicz, AddressOf ObliczHandler
        fFormSprawozdaniaDefinicja.Dispose()
        ' Cancelling keeps the viewer on the current report instead of opening the drill-through
        ' target.
        e.Cancel = True
    End Sub

    Private Sub ObliczHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Oblicz()
    End Sub

End Class
