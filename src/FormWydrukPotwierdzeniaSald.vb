' Prepares and previews a balance-confirmation report in a ReportViewer for one balance period.
' The constructor stores the period ids and points every table adapter at the shared database
' connection. Load then fills the lookup tables and picks default filter values. The prepare
' button checks the viewing permission, fills the report table from the current filters and passes
' twelve report parameters. A drillthrough in the report opens a text editor instead of
' navigating, and Enter in either account box checks the typed account against the database.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukPotwierdzeniaSald

    Private sygnatura As String = "POTWIERDZENIA_SALD"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0

    ''' <summary>
    ''' List-of-accounts dialog created once in the constructor and reused by the Enter handler on
    ''' every failed account lookup, so its mode and filter are set again before each display.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()

        ' Dodaj wszelkie inicjacje po wywołaniu InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' The adapters must get their connection before Load, because Laduj_dane fills them
        ' straight away.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.ObiektyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wydruk_potwierdzenia_saldaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_rozrachunki_odcinki_potwierdzenia_saldaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' The longer command timeout is set only on the adapter that fills the report data; the
        ' other adapters keep their own timeout.
        Me.Fk_wydruk_potwierdzenia_saldaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydruk_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Laduj_dane()
        Try
            ' Any failure while setting these defaults is swallowed, so the form still opens with
            ' whatever selection the combo boxes already have.
            Me.myComboBoxMiesiac.SelectedValue = Me.id_okres
            Me.MyComboBoxWaluta.SelectedValue = "-1"
            ' The first synthetic account row is preselected only when the filtered list has at
            ' least one row; otherwise the combo box keeps its current value.
            If Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0 Then
                Me.myComboBoxKontoSyntetyczne.SelectedValue = Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0)("id_konto_syntetyczne").ToString
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' Permissions are read first; if this call or any fill below throws, the catch
            ' disables the prepare button and the report cannot be started.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, Me.sygnatura))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Me.Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, Me.id_okres_bilansowy)

            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)
            Me.Fk_rozrachunki_odcinki_potwierdzenia_saldaTableAdapter.Fill(Me.DataSetRozrachunki.fk_rozrachunki_odcinki_potwierdzenia_salda)
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Without the lookup tables the report filters and headers would be missing, so
            ' preparation is blocked rather than left to fail later.
            Me.myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click

        Try
            ' Only the viewing flag is checked here; the edit flag is used just by the
            ' drillthrough dialog.
            If uprawnienia.przegladanie Then

                ' The viewer is cleared before the slow fill, so an old report is not left on
                ' screen while new data loads.
                Me.ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                Me.ObiektyTableAdapter.FillBy__potwierdzenie_salda(Me.DataSetWspolne.obiekty)

                ' Combo values are converted with Val, so a value such as "12" becomes 12, while
                ' both account bounds are passed as raw text; the report parameters below receive
                ' trimmed copies of the same bounds.
                Me.Fk_wydruk_potwierdzenia_saldaTableAdapter.Fill(Me.DataSetRozrachunki.fk_wydruk_potwierdzenia_salda, _
                                                                  Me.id_okres_bilansowy _
                                                                  , Val(Me.myComboBoxMiesiac.SelectedValue) _
                                                                  , Val(Me.myComboBoxKontoSyntetyczne.SelectedValue) _
                                                                  , Me.myMaskedTextBoxKontoOd.Text, Me.myMaskedTextBoxKontoDo.Text _
                                                                  , Val(Me.MyComboBoxWaluta.SelectedValue) _
                                                                  , Val(Me.MyComboBoxOdcinek.SelectedValue) _
                                                                  )

                ' The upper bound 11 gives twelve slots, indices 0 to 11, and every slot is filled
                ' before SetParameters is called.
                Dim parametry(11) As ReportParameter
                parametry(0) = New ReportParameter("id_okres_bilansowy", Trim(Me.id_okres_bilansowy.ToString), False)
                parametry(1) = New ReportParameter("id_okres", Me.myComboBoxMiesiac.SelectedValue.ToString, False)
                parametry(2) = New ReportParameter("konto_od", Trim(Me.myMaskedTextBoxKontoOd.Text), False)
                parametry(3) = New ReportParameter("konto_do", Trim(Me.myMaskedTextBoxKontoDo.Text), False)
                parametry(4) = New ReportParameter("id_konto_syntetyczne", Trim(Me.myComboBoxKontoSyntetyczne.SelectedValue), False)
                parametry(5) = New ReportParameter("id_waluta", Trim(Me.MyComboBoxWaluta.SelectedValue.ToString), False)
                parametry(6) = New ReportParameter("id_odcinek", Trim(Me.MyComboBoxOdcinek.SelectedValue.ToString), False)
                ' Both header parameters read the first header row; if that table is empty,
                ' Rows(0) throws and the catch shows the error message instead.
                parametry(7) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                parametry(8) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
                parametry(9) = New ReportParameter("miesiac", Trim(Me.myComboBoxMiesiac.Text), False)
                parametry(10) = New ReportParameter("dozwolona_konfiguracja", "1", False)
                parametry(11) = New ReportParameter("waluta", Trim(Me.MyComboBoxWaluta.Text), False)

                Me.ReportViewer1.LocalReport.SetParameters(parametry)
                ' RefreshReport renders the report with the data just filled and the parameters
                ' set above.
                Me.ReportViewer1.RefreshReport()
                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    Private Sub ReportViewer1_Drillthrough(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' Any drillthrough opens the text dialog, with editing allowed only when the user holds
        ' the edit permission; Using disposes the dialog after it closes.
        Using okno As New FormTeksty("potwierdzenie_salda", "Potwierdzenie salda", Me.uprawnienia.edycja)
            okno.ShowDialog()
        End Using
        ' Cancelling stops the viewer from moving to a drillthrough report, so the current report
        ' stays visible.
        e.Cancel = True
    End Sub

    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' The cast works because this handler is attached only to the two masked account
            ' boxes.
            Dim oTextBox As MaskedTextBox = sender
            Dim konto As String = oTextBox.Text.Trim

            ' Blank input is ignored, so Enter on an empty box does nothing.
            If Not konto = "" Then

                Dim oWynik As Object = Stan.oBazaDanych.Podaj_id_konta(Me.id_okres_bilansowy, konto)

                ' DBNull means no account matched the typed text, so the list dialog opens
                ' filtered by that text, and OK writes the chosen account back into the same box.
                If oWynik Is DBNull.Value Then

                    Me.oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    Me.oFormKontaWykaz.Definuj_Filtr(konto)

                    If Me.oFormKontaWykaz.ShowDialog = DialogResult.OK Then
                        oTextBox.Text = Me.oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    ' For a known account, its name is shown as a message in the main window only
                    ' when the name is not DBNull.
                    Dim nazwa As Object = Stan.oBazaDanych.Podaj_nazwe_konta(Me.id_okres_bilansowy, konto)
                    If (Not (nazwa Is DBNull.Value)) Then
                        Stan.oMdiForm.WyswietlKomunikat(nazwa)
                    End If
                End If
            End If

        End If
    End Sub

End Class
