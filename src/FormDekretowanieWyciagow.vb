' Turns a bank statement file into a booking decree for a balance period. The user picks a
' statement file and a bank account. Prepare reads the file using the account's import code page
' and passes the text to a database procedure that fills a buffer table and the posting-order
' report. It then loads the list of accounts that are still missing for that run. Save writes the
' buffered run to the chosen journal and month. The run timestamp taken from the first buffer row
' links prepare, the missing-accounts list, both accounts dialogs and save. So the order is:
' choose file, prepare, pick journal, save.
Imports VelveZo.Funkcje
Imports Microsoft.Reporting.WinForms
Imports VelveZo.Stan
Imports VelveZo.CSV
Imports System.IO


Public Class FormDekretowanieWyciagow

    ''' <summary>
    ''' Form signature sent with the user ID to look up this user's permissions in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "DEKRETOWANIE_WYCIAGOW"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy% = 0
    Private id_okres% = 0
    ''' <summary>
    ''' Read from the first buffer row after prepare. It identifies the prepared run for the
    ''' missing-accounts query, the accounts dialogs and the save call.
    ''' </summary>
    Private data_wykonania_dekretu As Date
    Private wyciag As String = ""
    ''' <summary>
    ''' Created once on load, shared by every accounts dialog opened from this form, and closed and
    ''' disposed when the form closes.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz = Nothing

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, par_id_okres As Integer)
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Every adapter and the SQL helper share the single connection object held by oBazaDanych.
        Funkcje.SQL.Connection = oBazaDanych.ConnectionObject
        Fk_dekretowanie_buforTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_dziennikiTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_rachunki_bankoweTableAdapter.Connection = oBazaDanych.ConnectionObject

        ' Prepare sends the whole statement text to one procedure, so the buffer adapter gets a
        ' 180-second command timeout.
        Fk_dekretowanie_buforTableAdapter.mySetCommandTimeout(180)

    End Sub

    Private Sub FormDekretowanie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Laduj_dane()
        Zeruj_formularz()
        ' The date defaults to yesterday but stays unchecked. While unchecked, prepare sends no
        ' date and a zero rate, and the rate box stays disabled.
        MyComboBoxMiesiac.SelectedValue = id_okres
        MyDataTimePickerData.Value = Today.AddDays(-1)
        MyDataTimePickerData.Checked = False
        MyMaskedTextBoxPlikWyciagu.Text = ""
        ButtonPrzygotuj_dekret.Enabled = False
        MyDecimalBoxKurs.Enabled = False
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub Laduj_dane()

        Try
            Message_Connecting()

            ' If the permission lookup or a fill fails, the exception is only reported through
            ' Message_NotConnected and loading stops at that point.
            uprawnienia = DekodujUprawnienia(CStr(SQL.fk_uprawnienia_do_formularza(oBazaDanych.UserID, sygnatura)))

            ' These bank accounts feed the account combo and the code-page lookup in prepare.
            ' Prepare does nothing while this table is empty.
            Fk_wspolne_rachunki_bankoweTableAdapter.FillBy__procedury_importu(DataSetWspolne.fk_wspolne_rachunki_bankowe, id_okres_bilansowy)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__nie_zamkniete(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            Message_Clear()

        Catch ex As Exception
            Message_NotConnected(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Resets only the views and buttons, not the datasets. It runs whenever the account or file
    ''' changes so that a stale decree cannot be saved.
    ''' </summary>
    Private Sub Zeruj_formularz()
        ReportViewerPolecenieKsiegowania.Clear()
        ReportViewerBrakujaceKonta.Clear()
        TabPageBrakujaceKonta.Text = ""
        MyComboBoxDziennik.Enabled = False
        ButtonZapisz_dekret.Enabled = False
        MyComboBoxDziennik.SelectedValue = 0
        MyButtonKonta.Enabled = False
        MyDecimalBoxKurs.Enabled = MyDataTimePickerData.Checked
    End Sub

    Private Sub ButtonPrzygotuj_dekret_Click(sender As Object, e As EventArgs) Handles ButtonPrzygotuj_dekret.Click

        Dim id_dziennik% = 0
        Dim dziennik$ = 0

        Try
            ' Preparing needs the browse permission. Saving checks the separate run permission.
            If uprawnienia.przegladanie Then
                Zeruj_formularz()
                MyButtonKonta.Enabled = False
                If DataSetWspolne.fk_wspolne_rachunki_bankowe.Rows.Count > 0 Then
                    Message_Connecting("Przygotowanie dekretu. Proszę czekać ...")
                    Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika(DataSetWspolne.fk_wspolne_dzienniki, id_okres_bilansowy, Stale.TypDziennika.Dokumenty)
                    MyComboBoxDziennik.SelectedValue = 0
                    ButtonZapisz_dekret.Enabled = False
                    '
                    Dim strona_kodowa$ = DataSetWspolne.fk_wspolne_rachunki_bankowe.FindByid_rachunek_bankowy(CInt(MyComboBoxRachunekBankowy.SelectedValue)).strona_kodowa_importu
                    ' An account with no code page reads the file as windows-1250. The value
                    ' "mazovia" uses the custom MazoviaEncoding, and any other value is resolved
                    ' by name through Encoding.GetEncoding.
                    If strona_kodowa = "" Then
                        strona_kodowa = "windows-1250"
                    End If

                    'zczytywanie zawartości z pliku
                    If strona_kodowa = "mazovia" Then
                        wyciag = File.ReadAllText(MyMaskedTextBoxPlikWyciagu.Text, MazoviaEncoding.Mazovia)
                    Else
                        wyciag = File.ReadAllText(MyMaskedTextBoxPlikWyciagu.Text, System.Text.Encoding.GetEncoding(strona_kodowa))
                    End If

                    ' The procedure name goes in as a string argument. When the date box is
                    ' unchecked, the date argument is Nothing and the rate is 0D; otherwise the
                    ' picker date and the rate box value are sent.
                    Fk_dekretowanie_buforTableAdapter.FillBy_nazwa__data__id_rachunek__wyciag(DataSetDekretowanie.fk_dekretowanie_bufor, "fk_dekretowanie_wykonaj_dekret_offline_04", IIf(MyDataTimePickerData.Checked = True, MyDataTimePickerData.Value, Nothing), MyComboBoxRachunekBankowy.SelectedValue, wyciag, IIf(MyDataTimePickerData.Checked = True, MyDecimalBoxKurs.myValue, 0D))
                    ReportViewerPolecenieKsiegowania.RefreshReport()
                    If DataSetDekretowanie.fk_dekretowanie_bufor.Rows.Count > 0 Then
                        ' The first buffer row carries the run metadata: run timestamp, statement
                        ' start date and journal name.
                        data_wykonania_dekretu = CType(DataSetDekretowanie.fk_dekretowanie_bufor.Rows(0)("data_wykonania_dekretu"), Date)
                        Dim data_od As Date = CType(DataSetDekretowanie.fk_dekretowanie_bufor.Rows(0)("data_od"), Date)
                        Dim data_do As Date = CType(DataSetDekretowanie.fk_dekretowanie_bufor.Rows(0)("data_do"), Date)
                        If MyDataTimePickerData.Checked = False Then
                            ' This condition is true whenever the picker differs from data_od. An
                            ' unchecked picker is therefore moved to the statement's start date
                            ' but left unchecked, so the next prepare still sends no date.
                            If MyDataTimePickerData.Value < data_od Or MyDataTimePickerData.Value > data_od Then
                                MyDataTimePickerData.Value = data_od
                                MyDataTimePickerData.Checked = False
                                MyDecimalBoxKurs.Enabled = MyDataTimePickerData.Checked
                            End If
                        End If
                        ' Missing accounts are looked up by the run timestamp just read. Any row
                        ' here keeps save disabled, because UstawButtonZapisz requires this table
                        ' to be empty.
                        Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter.FillBy_data_wykonania_dekretu__id_okres_bilansowy(DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont, data_wykonania_dekretu, id_okres_bilansowy)
                        If DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont.Rows.Count > 0 Then
                            TabPageBrakujaceKonta.Text = "Brakujące konta"
                            MyButtonKonta.Enabled = True
                            ReportViewerBrakujaceKonta.RefreshReport()
                        End If

                        ' The journal named by the procedure is matched by trimmed name against
                        ' the document-type journals loaded above. If several match, the last one
                        ' wins. If none matches, the id stays 0, which leaves save disabled until
                        ' the user picks a journal.
                        dziennik = CStr(DataSetDekretowanie.fk_dekretowanie_bufor.Rows(0)("dziennik"))
                        For Each row As DataSetWspolne.fk_wspolne_dziennikiRow In DataSetWspolne.fk_wspolne_dzienniki.Rows
                            If Trim(row.dziennik) = Trim(dziennik) Then
                                id_dziennik = row.id_dziennik
                            End If
                        Next

                        MyComboBoxDziennik.SelectedValue = id_dziennik
                        MyComboBoxDziennik.Enabled = True

                    End If

                End If

                UstawButtonZapisz()
                Message_Clear()

            Else
                MessageBox_Komunikat("Brak uprawnień do przeglądania dekretu.")
            End If
        Catch ex As IOException

            Message_Clear()
            MessageBox_Error("Wystąpił problem z wczytaniem zawartości pliku !" & Chr(13) & Chr(10) & MyMaskedTextBoxPlikWyciagu.Text, ex)

        Catch ex As SqlClient.SqlException

            Message_Clear()
            MessageBox_Error("Wystąpił problem z przygotowaniem dekretu !", ex)

        Catch ex As Exception

            Message_Clear()
            MessageBox_Error("Wystąpił problem z przygotowaniem dekretu !", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Switching accounts can change the code page and the import procedure, so the prepared views
    ''' are cleared.
    ''' </summary>
    Private Sub MyComboBoxRachunekBankowy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MyComboBoxRachunekBankowy.SelectedIndexChanged
        Zeruj_formularz()
    End Sub

    Private Sub ButtonZapisz_dekret_Click(sender As Object, e As EventArgs) Handles ButtonZapisz_dekret.Click
        If uprawnienia.uruchamianie Then
            Dim result = MessageBox.Show("Zapisać dekret do dziennika """ & Trim(MyComboBoxDziennik.Text) & """ w miesiącu """ & Trim(MyComboBoxMiesiac.Text) & """ ?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.Yes Then
                Message_Connecting("Zapis dekretu do dziennika. Proszę czekać ...")
                Try
                    ' The save identifies the buffered run by its timestamp and posts it to the
                    ' selected month and journal. On success, the journal combo and save button
                    ' are disabled, so saving again needs a new prepare.
                    Fk_dekretowanie_buforTableAdapter.fk_dekretowanie_zapisz_dekret(data_wykonania_dekretu, MyComboBoxMiesiac.SelectedValue, MyComboBoxDziennik.SelectedValue)
                    Message_Clear()
                    MessageBox_Komunikat("Dekret został zapisany.")
                    MyComboBoxDziennik.Enabled = False
                    ButtonZapisz_dekret.Enabled = False
                Catch ex As SqlClient.SqlException

                    Message_Clear()
                    MessageBox_Error("Wystapił problem z zapisem dekretu !", ex)

                Catch ex As Exception

                    Message_Clear()
                    MessageBox_Error("Wystąpił problem z zapisem dekretu !", ex)

                End Try
            End If
        Else
            MessageBox_Komunikat("Brak uprawnień (uruchamianie) do zapisu dekretu.")
        End If
    End Sub

    Private Sub ComboBoxDziennik_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MyComboBoxDziennik.SelectedIndexChanged
        UstawButtonZapisz()
    End Sub

    Private Sub ButtonWyborPliku_Click(sender As Object, e As EventArgs) Handles ButtonWyborPliku.Click
        ' The dialog opens in the folder stored under the configuration key katalog_wyciagow.
        Dim OpenFileDialog As New OpenFileDialog With {
            .Filter = "Wszystkie pliki|*.*",
            .InitialDirectory = oBazaDanych.WartoscKluczaTabeliKonfiguracja("katalog_wyciagow"),
            .FilterIndex = 1
        }
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Zeruj_formularz()
            ' Prepare is enabled only after a file has been chosen.
            MyMaskedTextBoxPlikWyciagu.Text = OpenFileDialog.FileName
            ButtonPrzygotuj_dekret.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Save is enabled only when a journal and a month are selected, no accounts are missing and
    ''' the buffer has rows. This method never disables the button, and any exception leaves the
    ''' button as it was.
    ''' </summary>
    Private Sub UstawButtonZapisz()
        Try
            If MyComboBoxDziennik.SelectedValue > 0 And MyComboBoxMiesiac.SelectedValue > 0 Then
                If DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont.Rows.Count = 0 Then
                    If DataSetDekretowanie.fk_dekretowanie_bufor.Rows.Count > 0 Then
                        ButtonZapisz_dekret.Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The drill-through ReportPath packs two values split at its first comma; for example, "X,Y"
    ''' becomes "X" and "Y". These values go to the accounts dialog with mode 1. Setting e.Cancel
    ''' stops the viewer's own drill-through navigation.
    ''' </summary>
    Private Sub ReportViewerPolecenieKsiegowania_Drillthrough(sender As Object, e As DrillthroughEventArgs) Handles ReportViewerPolecenieKsiegowania.Drillthrough
        Dim o As New FormDekretowanieWyciagowKonta(id_okres_bilansowy, data_wykonania_dekretu, Mid(e.ReportPath, 1, InStr(e.ReportPath, ",") - 1), Mid(e.ReportPath, InStr(e.ReportPath, ",") + 1),
                                                   "", 1, oFormKontaWykaz)
        o.ShowDialog()
        o.Dispose()
        e.Cancel = True
    End Sub


    Private Sub FormDekretowanieWyciagow_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        oFormKontaWykaz.Close()
        oFormKontaWykaz.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the same accounts dialog for the whole run, with empty values and mode 0.
    ''' </summary>
    Private Sub MyButtonKonta_Click(sender As Object, e As EventArgs) Handles MyButtonKonta.Click
        Dim o As New FormDekretowanieWyciagowKonta(id_okres_bilansowy, data_wykonania_dekretu, "", "",
                                                   "", 0, oFormKontaWykaz)
        o.ShowDialog()
        o.Dispose()
    End Sub


    ''' <summary>
    ''' The rate can be edited only while the date box is checked, and the same check decides
    ''' whether prepare sends the date and rate.
    ''' </summary>
    Private Sub MyDataTimePickerData_ValueChanged(sender As Object, e As EventArgs) Handles MyDataTimePickerData.ValueChanged
        MyDecimalBoxKurs.Enabled = MyDataTimePickerData.Checked
    End Sub
End Class
