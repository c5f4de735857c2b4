''' <summary>
''' Prepares and saves an accounting decree for the balance period and month passed to the
''' constructor: the user picks a decree and date range, a buffer is filled from the database and
''' shown as a posting report with any missing accounts, then written into a chosen document
''' journal. Preparing stores the first buffer row's execution date in a field, and saving sends
''' that date, so a save refers to the last prepare. Saving stays disabled until a prepare returns
''' rows and both journal and month are above zero. Viewing and saving check separate permission
''' flags.
''' </summary>
Public Class FormDekretowanie
    Dim sygnatura As String = "DEKRETOWANIE_KLASYCZNE"
    Private uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim data_wykonania_dekretu As Date

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Every table adapter and the shared SQL helper use the one application connection, so all
        ' queries and the save run on it.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_dekretowanie_wykaz_dekretowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_dekretowanie_buforTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dziennikiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' Only the buffer adapter gets the longer timeout, because it both fills the buffer and
        ' runs the save procedure.
        Fk_dekretowanie_buforTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub

    Private Sub FormDekretowanie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Laduj_dane()
        Zeruj_formularz()
        ' Must follow Laduj_dane, since the month list only holds values after the open periods
        ' are filled; clearing first keeps the journal and save controls disabled.
        ComboBoxMiesiac.SelectedValue = id_okres
        ' The month of the date ten days ahead is taken, then the first day of the month before
        ' it. Example: on the 15th of a 31-day month the date ten days ahead is the 25th, so the
        ' range starts on the first of the previous month; on the 25th it falls into the next
        ' month, so the range starts on the first of the current month.
        DateTimePickerData_od.Value = Today.AddDays(10).AddDays(0 - Today.AddDays(10).Day + 1).AddMonths(-1)
        ' Stepping back from the date ten days ahead by its own day number gives the last day of
        ' the month before it, closing the same one-month range.
        DateTimePickerData_do.Value = Today.AddDays(10).AddDays(0 - Today.AddDays(10).Day)
    End Sub

    Private Sub Laduj_dane()

        Try
            Funkcje.Message_Connecting()

            ' The permission flags read here decide later whether preparing (przegladanie) and
            ' saving (uruchamianie) are allowed.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_dekretowanie_wykaz_dekretowTableAdapter.Fill(DataSetDekretowanie.fk_dekretowanie_wykaz_dekretow)

            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__nie_zamkniete(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            Funkcje.Message_Clear()

        Catch ex As Exception
            Funkcje.Message_NotConnected(ex)
        End Try

    End Sub

    Private Sub Zeruj_formularz()

        ReportViewerPolecenieKsiegowania.Clear()
        ReportViewerBrakujaceKonta.Clear()
        TabPageBrakujaceKonta.Text = ""

        ComboBoxDziennik.Enabled = False
        ButtonZapisz_dekret.Enabled = False
        ComboBoxDziennik.SelectedValue = 0

    End Sub

    Private Sub ButtonPrzygotuj_dekret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrzygotuj_dekret.Click
        Dim dziennik_bufor As String = 0, id_dziennik As Integer
        Dim rowDziennik As DataSetWspolne.fk_wspolne_dziennikiRow

        Try

            If uprawnienia.przegladanie Then

                Zeruj_formularz()

                Funkcje.Message_Connecting("Przygotowanie dekretu. Proszę czekać ...")

                'zaladowanie domyslnej wartości dziennika KD z komunikatem dziennika w buforze
                Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika(DataSetWspolne.fk_wspolne_dzienniki, id_okres_bilansowy, Stale.TypDziennika.Dokumenty)
                ' The journal list was just refilled, so the selection and save button are reset
                ' to keep a fill from leaving save enabled.
                ComboBoxDziennik.SelectedValue = 0
                ButtonZapisz_dekret.Enabled = False

                Fk_dekretowanie_buforTableAdapter.FillBy_nazwa__data_od__data_do(DataSetDekretowanie.fk_dekretowanie_bufor, ComboBoxDekret.SelectedValue, DateTimePickerData_od.Value, DateTimePickerData_do.Value)
                ReportViewerPolecenieKsiegowania.RefreshReport()
                If DataSetDekretowanie.fk_dekretowanie_bufor.Rows.Count > 0 Then
                    ' Only the first buffer row's execution date is kept; the missing-accounts
                    ' query and the later save both use it.
                    data_wykonania_dekretu = DataSetDekretowanie.fk_dekretowanie_bufor.Rows(0)("data_wykonania_dekretu")

                    Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter.FillBy_data_wykonania_dekretu__id_okres_bilansowy(DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont, data_wykonania_dekretu, id_okres_bilansowy)
                    If DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont.Rows.Count > 0 Then
                        ' The tab only gets a title when missing accounts exist; otherwise it
                        ' stays blank from Zeruj_formularz.
                        TabPageBrakujaceKonta.Text = "Brakujące konta"
                        ReportViewerBrakujaceKonta.RefreshReport()
                    End If

                    dziennik_bufor = DataSetDekretowanie.fk_dekretowanie_bufor.Rows(0)("dziennik")

                    'ustalenie id_dziennik dla dziennika KD wg komunikatu dziennika w buforze
                    For Each rowDziennik In DataSetWspolne.fk_wspolne_dzienniki.Rows
                        ' Names are compared after trimming; if several journals match, the last
                        ' one wins, and with no match id_dziennik stays 0, leaving no journal
                        ' selected.
                        If Trim(rowDziennik.dziennik) = Trim(dziennik_bufor) Then
                            id_dziennik = rowDziennik.id_dziennik
                        End If
                    Next

                    ComboBoxDziennik.SelectedValue = id_dziennik
                    ' The journal combo is only enabled when the buffer returned rows, so an empty
                    ' prepare leaves saving impossible.
                    ComboBoxDziennik.Enabled = True

                End If

                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania dekretu.")
            End If
        Catch ex1 As SqlClient.SqlException
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem dekretu !", ex1)
        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem dekretu !", ex)
        End Try

    End Sub

    Private Sub ComboBoxDekret_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDekret.SelectedIndexChanged
        ' Changing the decree clears the reports and disables saving, forcing a new prepare before
        ' the stored execution date can be saved.
        Zeruj_formularz()
    End Sub

    'zapis dekretu
    Private Sub ButtonZapisz_dekret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZapisz_dekret.Click
        If uprawnienia.uruchamianie Then
            ' The default button is No, so pressing Enter does not save.
            If MessageBox.Show("Zapisać dekret do dziennika """ & Trim(ComboBoxDziennik.Text) & """ w miesiącu """ & Trim(ComboBoxMiesiac.Text) & """ ?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                Funkcje.Message_Connecting("Zapis dekretu do dziennika. Proszę czekać ...")
                Try
                    'wywolanie procedury zapisu dekretu z buforu 
                    Fk_dekretowanie_buforTableAdapter.fk_dekretowanie_zapisz_dekret(data_wykonania_dekretu, ComboBoxMiesiac.SelectedValue, ComboBoxDziennik.SelectedValue)
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Komunikat("Dekret został zapisany.")
                    ' Disabling both controls after a successful save means the same buffer cannot
                    ' be saved again until another prepare.
                    ComboBoxDziennik.Enabled = False
                    ButtonZapisz_dekret.Enabled = False
                Catch ex1 As SqlClient.SqlException
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystapił problem z zapisem dekretu !", ex1)
                Catch ex As Exception
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystąpił problem z zapisem dekretu !", ex)
                End Try
            End If
        Else
            Funkcje.MessageBox_Komunikat("Brak uprawnień (uruchamianie) do zapisu dekretu.")
        End If
    End Sub

    Private Sub ComboBoxDziennik_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDziennik.SelectedIndexChanged
        ' This only ever enables the button; disabling happens in Zeruj_formularz and after a
        ' save.
        If ComboBoxDziennik.SelectedValue > 0 And ComboBoxMiesiac.SelectedValue > 0 Then
            ButtonZapisz_dekret.Enabled = True
        End If
    End Sub

End Class
