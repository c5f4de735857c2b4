' Prepares a local report of bad-debt transactions for one balance period and month, filtered by
' synthetic account, account range and debt type. The constructor stores the period ids and points
' the table adapters at the shared database connection. Loading reads the user's permissions and
' fills the lookup tables, then preselects the month, the debt type and the first synthetic
' account. The prepare button fills the transaction table from the filters, passes the same values
' as report parameters and refreshes the viewer. Pressing Enter in an account-range box checks the
' typed account number, and offers a picker when the number is not found.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieZlychDlugow
    ''' <summary>
    ''' Key under which this user's permissions for the form are looked up in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_ZLYCH_DLUGOW"
    ''' <summary>
    ''' Assigned in Laduj_dane; if loading fails, the prepare button is disabled, so the click
    ''' handler is not reached.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Created once, with data loading turned off, and reused for every account lookup from either
    ''' range box.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz

    Public Sub New(par_id_okres_bilansowy As Integer, par_id_okres As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wydruk_transakcji_zlych_dlugowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_typy_zlego_dluguTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        ' Only the report query adapter gets the configured command timeout, because it runs the
        ' heavy report query.
        Fk_wydruk_transakcji_zlych_dlugowTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lookup tables must be filled before the SelectedValue assignments below, since a value
        ' can only select an item that is already bound.
        Laduj_dane()
        ' Any failure here, such as a missing month, is swallowed so the form still opens with
        ' whatever selection the combos already had.
        Try
            myComboBoxMiesiac.SelectedValue = id_okres
            MyComboBoxTyp.SelectedValue = 1
            ' With no settlement accounts for the period, the synthetic-account combo is left
            ' without a preselection.
            If Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0 Then
                myComboBoxKontoSyntetyczne.SelectedValue = Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Item(0)("id_konto_syntetyczne").ToString
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' Permissions are read first; an exception here or in any fill below disables the
            ' prepare button.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_typy_zlego_dluguTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_typy_zlego_dlugu)
            Funkcje.Message_Clear()
        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        Try
            ' Without viewing permission, only a message is shown and the viewer keeps its current
            ' content.
            If uprawnienia.przegladanie Then
                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                ' Val turns each combo's selected value into a number, and an empty selection
                ' becomes 0; for example, "12" becomes 12.
                Fk_wydruk_transakcji_zlych_dlugowTableAdapter.Fill(DataSetRozrachunki.fk_wydruk_transakcji_zlych_dlugow, id_okres_bilansowy, Val(myComboBoxMiesiac.SelectedValue),
                                                                   Val(myComboBoxKontoSyntetyczne.SelectedValue), myMaskedTextBoxKontoOd.Text, myMaskedTextBoxKontoDo.Text, Val(MyComboBoxTyp.SelectedValue))

                ' Ten slots, indices 0 to 9; slots 7 and 8 take the print-header row, or empty text
                ' when there is none.
                Dim parametry(9) As ReportParameter
                parametry(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' Parameters repeat the filter values used in the fill, so the printed report can
                ' show the chosen criteria.
                parametry(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parametry(2) = New ReportParameter("id_konto_syntetyczne", Trim(myComboBoxKontoSyntetyczne.SelectedValue), False)
                parametry(3) = New ReportParameter("typ_zlego_dlugu", Trim(MyComboBoxTyp.SelectedValue), False)
                parametry(4) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                parametry(5) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                ' The title is the displayed text of the debt-type combo, not its value.
                parametry(6) = New ReportParameter("tytul", Trim(MyComboBoxTyp.Text), False)
                If Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows.Count > 0 Then
                    parametry(7) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows.Item(0)("naglowek1").ToString, False)
                    parametry(8) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows.Item(0)("naglowek2").ToString, False)
                Else
                    parametry(7) = New ReportParameter("naglowek1", "", False)
                    parametry(8) = New ReportParameter("naglowek2", "", False)
                End If
                parametry(9) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                ' Each parameter name must match a parameter declared in the report definition, or
                ' SetParameters throws and the error box below is shown.
                ReportViewer1.LocalReport.SetParameters(parametry)
                ReportViewer1.RefreshReport()
                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' The status message is cleared before the error box appears, so "please wait" does
            ' not stay visible.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both range boxes; sender tells which box receives the chosen account
    ''' number.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles myMaskedTextBoxKontoDo.KeyDown, myMaskedTextBoxKontoOd.KeyDown
        If e.KeyCode = Keys.Return Then
            Dim pole As MaskedTextBox = sender
            Dim numer_konta As String = pole.Text.Trim
            If numer_konta <> "" Then
                ' DBNull means the typed number is not an account in this balance period, so the
                ' picker opens filtered by that text.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, numer_konta) Is DBNull.Value Then
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(numer_konta)
                    If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' On OK, the box takes the picked number; on cancel, the typed text stays
                        ' and a warning is shown.
                        pole.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    ' For a known account, its name is shown in the main window's message area
                    ' when the name is not DBNull.
                    Dim nazwa_konta As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, numer_konta)
                    If Not nazwa_konta Is DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(nazwa_konta)
                    End If
                End If
            End If
        End If
    End Sub


End Class
