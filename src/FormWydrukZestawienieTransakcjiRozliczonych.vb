''' <summary>
''' Windows Forms dialog that builds a report of settled transactions for one balance period. The
''' constructor stores the period ids and binds every table adapter to the shared database
''' connection. On Load, Laduj_dane reads the user's permissions and fills the lookup tables, and
''' only then are the combo boxes preselected. The prepare button checks viewing rights, fills the
''' report table from the chosen filters and passes twelve parameters to the local report. Pressing
''' Enter in either account box checks the typed number and opens an account picker when the number
''' is unknown.
''' </summary>
Public Class FormWydrukZestawienieTransakcjiRozliczonych
    ''' <summary>
    ''' Key used by Laduj_dane to look up this user's permissions for this form.
    ''' </summary>
    Dim sygnatura As String = "ZESTAWIENIE_TRANSAKCJI_ROZLICZONYCH"

    Private uprawnienia As Uprawnienia ''uprawnienia użytkownia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    ''' <summary>
    ''' Created once in the constructor and reused on every Enter press in the account boxes.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz

    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()

        ' Dodaj funkcję inicjowania po wywołaniu funkcji InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        Me.id_okres_bilansowy = par_id_okres_bilansowy
        Me.id_okres = par_id_okres
        ' The shared SQL helper needs this connection before Laduj_dane asks it for the form
        ' permissions.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_transakcji_rozliczonychTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_transakcji_rozliczonychTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ''ustawienie czasu oczekiwania na przygotowanie transakcji
        Me.Fk_wydruk_transakcji_rozliczonychTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        ' Built with LadowanieDanych.Nie, and the same instance is shown again on each account
        ' lookup.
        oFormKontaWykaz = New FormKontaWykaz(Me.id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must come first because the combo boxes below are bound to the tables it fills; if
        ' loading failed, the selections that follow may throw and the empty Catch ignores it.
        Laduj_dane()

        Try
            ' Both month combos start on the period given to the constructor, so the default range
            ' covers that single month.
            myComboBoxMiesiacOd.SelectedValue = id_okres
            Me.MyComboBoxMiesiacDo.SelectedValue = id_okres

            ''ustawienie wartosci na konto rozrachunkowe
            If Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0 Then
                ' Preselects the first settlement account, and only when the filtered list has at
                ' least one row.
                myComboBoxKontoSyntetyczne.SelectedValue = Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0)("id_konto_syntetyczne").ToString
            End If
        Catch ex As Exception

        End Try

        ' Set outside the Try, so an exception here is not swallowed by the empty Catch.
        Me.MyComboBoxWaluta.SelectedValue = "-1"
    End Sub

    Private Sub Laduj_dane()

        Try

            Message_Connecting()

            ''pobranie uprawnien
            uprawnienia = DekodujUprawnienia(SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ''dane 
            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, Me.id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)

            Message_Clear()

        Catch ex As Exception
            Me.myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try
            ' Without viewing rights only a message is shown and the viewer is left untouched.
            If uprawnienia.przegladanie = True Then

                ' Clears the previous render before the data table is refilled.
                Me.ReportViewer1.Clear()

                ' The fill below converts the combo ids with Val (for example "12" gives 12, text
                ' that is not a number gives 0) and passes the account boxes untrimmed, while the
                ' report parameters further down are trimmed.
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                ''wydruk tabeli
                Me.Fk_wydruk_transakcji_rozliczonychTableAdapter.Fill(Me.DataSetRozrachunki.fk_wydruk_transakcji_rozliczonych,
                                                                     Me.id_okres_bilansowy,
                                                                     Val(Me.myComboBoxMiesiacOd.SelectedValue), Val(Me.MyComboBoxMiesiacDo.SelectedValue),
                                                                     Val(Me.myComboBoxKontoSyntetyczne.SelectedValue),
                                                                     myMaskedTextBoxKontoOd.Text, myMaskedTextBoxKontoDo.Text,
                                                                     Val(Me.MyComboBoxWaluta.SelectedValue))

                ''wydruk raportu
                Dim oRepParam(11) As Microsoft.Reporting.WinForms.ReportParameter
                ' The upper bound 11 gives twelve slots (0 to 11); every slot is filled because
                ' SetParameters receives the whole array.
                oRepParam(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                oRepParam(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_od", Me.myComboBoxMiesiacOd.SelectedValue.ToString, False)
                oRepParam(2) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_do", Me.MyComboBoxMiesiacDo.SelectedValue.ToString, False)
                oRepParam(3) = New Microsoft.Reporting.WinForms.ReportParameter("konto_od", Trim(Me.myMaskedTextBoxKontoOd.Text), False)
                oRepParam(4) = New Microsoft.Reporting.WinForms.ReportParameter("konto_do", Trim(Me.myMaskedTextBoxKontoDo.Text), False)
                oRepParam(5) = New Microsoft.Reporting.WinForms.ReportParameter("id_konto_syntetyczne", Trim(Me.myComboBoxKontoSyntetyczne.SelectedValue), False)
                oRepParam(6) = New Microsoft.Reporting.WinForms.ReportParameter("id_waluta", Trim(Me.MyComboBoxWaluta.SelectedValue.ToString), False)
                ' Header text comes from the first row of the header table; if that table is empty
                ' this throws and the Catch reports it.
                oRepParam(7) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                oRepParam(8) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                ' Month and currency names come from the combos' display Text, while the ids above
                ' come from SelectedValue.
                oRepParam(9) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac_od", Trim(Me.myComboBoxMiesiacOd.Text), False)
                oRepParam(10) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac_do", Trim(Me.MyComboBoxMiesiacDo.Text), False)
                oRepParam(11) = New Microsoft.Reporting.WinForms.ReportParameter("waluta", Trim(Me.MyComboBoxWaluta.Text), False)

                Me.ReportViewer1.LocalReport.SetParameters(oRepParam)

                Me.ReportViewer1.RefreshReport()

                Message_Clear()

            Else
                MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception

            ' Clears the status message first so it does not stay on screen behind the error box.
            Message_Clear()

            MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)

        End Try
    End Sub

    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        ' Only Enter starts the lookup; other keys pass through unchanged.
        If e.KeyCode = Keys.Enter Then
            Dim Obiekt As System.Windows.Forms.MaskedTextBox = DirectCast(sender, MaskedTextBox)
            Dim sTekst As String = Obiekt.Text.Trim

            ' Nothing is checked when the box is empty or holds only spaces.
            If sTekst <> "" Then

                ' DBNull means the typed number is not an account in this balance period, so the
                ' picker opens filtered by the typed text.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sTekst) Is DBNull.Value Then

                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(sTekst)

                    'wywolac okno wyboru konta
                    If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' The chosen account replaces the typed text; on cancel the text stays as
                        ' typed and a warning is shown.
                        Obiekt.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If

                Else
                    ' For a known account the name is shown in the main window's message area,
                    ' skipped when the name is DBNull.
                    Dim nazwa_konta As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sTekst)
                    If nazwa_konta IsNot DBNull.Value Then Stan.oMdiForm.WyswietlKomunikat(nazwa_konta)
                End If

            End If 'If sTekst <> ""

        End If 'Enter
    End Sub

End Class
