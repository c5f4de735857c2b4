' A Windows Forms window that prepares a zero-balance confirmation report in a ReportViewer. The
' constructor stores the balance period and month, points every table adapter at the shared
' database connection, and builds an account-list dialog with no data loaded. On Load, Laduj_dane
' reads the user's permissions and fills the lookup tables, and then default filter selections are
' set. The prepare button checks the browse permission, fills the report table from the filters
' and passes twelve report parameters. A drillthrough opens a text-editing dialog instead, and
' pressing Enter in an account box checks the typed account.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukPotwierdzeniaSaldZerowych
    ''' <summary>
    ''' Passed to the permission lookup in Laduj_dane to pick this form's rights.
    ''' </summary>
    Dim sygnatura As String = "POTWIERDZENIA_SALD_ZEROWYCH"
    ''' <summary>
    ''' Assigned only in Laduj_dane; read by the prepare button (browse) and by the drillthrough
    ''' handler (edit).
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    ''' <summary>
    ''' Created once and reused by the Enter-key handler each time an unknown account number is
    ''' typed.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' The helper SQL object and all adapters share the one connection from Stan.oBazaDanych,
        ' and this must happen before Load calls Laduj_dane.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ObiektyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_potwierdzenia_salda_zerowegoTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_rozrachunki_odcinki_potwierdzenia_saldaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report-data adapter gets the configured command timeout; the lookup adapters
        ' keep their own.
        Fk_wydruk_potwierdzenia_salda_zerowegoTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        ' The dialog is built without loading its data; a filter is set on it each time it is
        ' shown.
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)
    End Sub


    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs first because the selections below refer to rows it loads.
        Laduj_dane()
        Try
            myComboBoxMiesiac.SelectedValue = id_okres
            ' Any failure while setting these defaults is swallowed, and the controls keep
            ' whatever selection they had.
            MyComboBoxWaluta.SelectedValue = "-1"
            ' ustawianie ID First Row
            If DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0 Then
                ' With no synthetic accounts loaded, the combo keeps its default selection.
                myComboBoxKontoSyntetyczne.SelectedValue = DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0)("id_konto_syntetyczne").ToString
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' This runs inside the Try, so a permission lookup failure disables the prepare button
            ' just like a data failure.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            ' --- Laduj dane
            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Months and synthetic accounts are limited to the balance period given to the
            ' constructor.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(DataSetWspolne.fk_wspolne_konta_syntetyczne, id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_dane_firmyTableAdapter.Fill(DataSetWspolne.fk_wspolne_dane_firmy)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(DataSetWspolne.fk_wspolne_waluty)
            Fk_rozrachunki_odcinki_potwierdzenia_saldaTableAdapter.Fill(DataSetRozrachunki.fk_rozrachunki_odcinki_potwierdzenia_salda)
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Stops the report from being prepared without loaded lookups or permissions.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub


    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        Try
            ' Without the browse permission, only a message is shown and no data is read.
            If uprawnienia.przegladanie Then
                ' Cleared first so the previous report does not stay on screen while the new data
                ' loads.
                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                ObiektyTableAdapter.FillBy__potwierdzenie_salda(DataSetWspolne.obiekty)
                ' Val turns each selected value into a number, so the "-1" currency set on load is
                ' passed as -1. The account range goes in as raw text.
                Fk_wydruk_potwierdzenia_salda_zerowegoTableAdapter.Fill(DataSetRozrachunki.fk_wydruk_potwierdzenia_salda_zerowego, id_okres_bilansowy, Val(myComboBoxMiesiac.SelectedValue), Val(myComboBoxKontoSyntetyczne.SelectedValue), myMaskedTextBoxKontoOd.Text, myMaskedTextBoxKontoDo.Text, Val(MyComboBoxWaluta.SelectedValue), Val(MyComboBoxOdcinek.SelectedValue))

                ' Twelve slots, indices 0 to 11, one for each assignment below.
                Dim parameters1(11) As ReportParameter
                parameters1(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                parameters1(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parameters1(2) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                parameters1(3) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                parameters1(4) = New ReportParameter("id_konto_syntetyczne", Trim(myComboBoxKontoSyntetyczne.SelectedValue), False)
                parameters1(5) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                parameters1(6) = New ReportParameter("id_odcinek", Trim(MyComboBoxOdcinek.SelectedValue.ToString), False)
                ' Both headers come from the first header row. An empty header table throws here,
                ' and the Catch reports it.
                parameters1(7) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                parameters1(8) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
                ' The month and currency parameters carry the combos' display text, while the
                ' earlier ones carry their values.
                parameters1(9) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                parameters1(10) = New ReportParameter("dozwolona_konfiguracja", "1", False)
                parameters1(11) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                Me.ReportViewer1.LocalReport.SetParameters(parameters1)

                ReportViewer1.RefreshReport()
                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Removes the "please wait" status so it does not stay after a failure.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' Any drillthrough opens the "potwierdzenie_salda" text dialog. Its edit flag comes from
        ' the user's edit permission.
        Using oForm As New FormTeksty("potwierdzenie_salda", "Potwierdzenie salda", uprawnienia.edycja)
            oForm.ShowDialog()
        End Using

        ' Ustawianie, że zdarzenie jest obsłużone
        e.Cancel = True ' należy to ustawić, jeżeli oprogramowanie ma samo nie otwierać raportu
    End Sub

    ''' <summary>
    ''' Shared by both range boxes. Only Enter triggers the check, and an empty box is ignored.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles myMaskedTextBoxKontoDo.KeyDown, myMaskedTextBoxKontoOd.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim oObslugiwanyTextBox As MaskedTextBox = CType(sender, MaskedTextBox)
            Dim sZawartoscPola As String = oObslugiwanyTextBox.Text.Trim
            ' gdy na formularzu jest wpisany numer konta
            If sZawartoscPola <> "" Then
                ' jeżeli wpisano niepoprawne konto
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sZawartoscPola) Is DBNull.Value Then
                    ' wyświetlenie listy kont do wyboru
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    ' The typed text filters the list. Choosing OK replaces the box text, and
                    ' cancelling leaves it unchanged and shows a message.
                    oFormKontaWykaz.Definuj_Filtr(sZawartoscPola)
                    If oFormKontaWykaz.ShowDialog = Windows.Forms.DialogResult.OK Then
                        oObslugiwanyTextBox.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    ' wyświetlenie nazwa konta
                    Dim pom As Object
                    ' For a known account, its name is shown in the main window's message area
                    ' when one is found.
                    pom = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sZawartoscPola)
                    If pom Is DBNull.Value = False Then
                        Stan.oMdiForm.WyswietlKomunikat(pom)
                    End If
                End If
            End If
        End If
    End Sub


End Class
