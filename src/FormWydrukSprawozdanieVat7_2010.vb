' Builds and shows the VAT-7 report for one month of a balance period in a local ReportViewer. The
' constructor stores the period ids and points the SQL helper and every table adapter at the
' shared database connection. Load reads the user's rights for this form's signature, fills the
' period and company data and preselects the month. The prepare button, and any change signalled
' by the definitions dialog, both run Oblicz, which fills the report table, sets the report
' parameters and refreshes the viewer.
Imports Microsoft.Reporting.WinForms


Public Class FormWydrukSprawozdanieVat7_2010
    ''' <summary>
    ''' Signature under which this form's permissions are looked up in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "SPRAWOZDANIA_VAT7"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Passed on to the definitions dialog opened from a drillthrough.
    ''' </summary>
    Private symbol As Object = "VAT7_2010"

    Public Sub New(par_id_okres_bilansowy As Integer, par_id_okres As Integer)

        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Dodaj inicjację po wywołaniu InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Must be assigned before Laduj_dane, because the permission query goes through
        ' Funkcje.SQL.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_sprawozdania_funkcja_vat7_2010TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    Private Sub FormWydruk_Load( sender As Object,  e As EventArgs) Handles Me.Load
        Laduj_dane()
        ' Set only after the lists are filled, so the combo already holds the month given to the
        ' constructor.
        myComboBoxMiesiac.SelectedValue = id_okres
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' If this or any fill below throws, the prepare button is disabled and the permissions
            ' stay unread.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Only months of the constructor's balance period are loaded, so the combo cannot
            ' leave it.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()
        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()

        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click( sender As Object,  e As EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub

    Private Sub Oblicz()
        Try
            ' Without browsing rights nothing is computed or shown.
            If uprawnienia.przegladanie Then
                ReportViewer1.Clear()
                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                ' A failed fill shows its own error, yet the parameters are still set and the
                ' viewer refreshed with whatever the table holds.
                Try
                    Fk_sprawozdania_funkcja_vat7_2010TableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2010, id_okres_bilansowy, myComboBoxMiesiac.SelectedValue)
                Catch ex As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try

                ' The upper bound 2 gives three elements, indexes 0 to 2.
                Dim parametry As ReportParameter() = New ReportParameter(2) {}
                parametry(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' An empty combo makes SelectedValue Nothing; the outer handler then clears the
                ' status text and reports the failure.
                parametry(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parametry(2) = New ReportParameter("dozwolona_konfiguracja", "1", False) 'edycja

                ReportViewer1.LocalReport.SetParameters(parametry)

                ReportViewer1.RefreshReport()


                Stan.oMdiForm.WyswietlKomunikat("", 0)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")

            End If
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")
        End Try
    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As DrillthroughEventArgs) Handles ReportViewer1.Drillthrough

        ' formularz będzie pokazywał info o parametrach funkcji
        ' do obliczeń
        Dim formDefinicjaFunkcji As New FormSprawozdaniaDefinicja(Me.id_okres_bilansowy, Me.id_okres, Me.symbol, e.ReportPath, Me.Text, Me.uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        ' formularz może informować o zmianach w definicjach fkcji
        AddHandler formDefinicjaFunkcji.Oblicz, AddressOf Me.ObliczHandler
        formDefinicjaFunkcji.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed here.
        formDefinicjaFunkcji.Dispose()
        ' Cancelling keeps the viewer on the current report; the dialog takes the place of the
        ' drillthrough target.
        e.Cancel = True

    End Sub

    Private Sub ObliczHandler( sender As Object,  e As EventArgs)
        Call Oblicz()
    End Sub
End Class
