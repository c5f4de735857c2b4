''' <summary>
''' Previews and then applies an attribute import for a chosen decree within a fixed balance period.
''' On load it reads the user's permissions and the list of decrees. Clicking prepare fills a buffer
''' for the selected decree and takes an execution date from its first row. It then fills three
''' separate datasets with the attributes to add, change and delete, each shown in its own report
''' viewer and tab. Saving passes the stored date and period to a single call, and the save button
''' is enabled only after a prepare that found at least one row.
''' </summary>
Public Class FormDekretowanieAtrybutow
    Dim sygnatura As String = "IMPORT_ATRYBUTOW"
    ''' <summary>
    ''' Filled in Laduj_dane; przegladanie gates the prepare step and uruchamianie gates the save
    ''' step.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Set only by a prepare that found buffer rows, and read again by the save handler, so a save
    ''' applies whatever date the last such prepare stored.
    ''' </summary>
    Dim data_wykonania_dekretu As Date
    ''' <summary>
    ''' Reset at the start of each prepare and set True when any of the three lists has rows; it is
    ''' the sole input to UstawButtonZapisz.
    ''' </summary>
    Dim nowe_pozycje As Boolean = False

    Public Sub New(ByVal par_id_okres_bilansowy As Integer)
        InitializeComponent()
        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)

        ' The period is fixed for the lifetime of the form and is passed to every fill and to the
        ' save call.
        id_okres_bilansowy = par_id_okres_bilansowy

        'ustalanie połączenia
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_dekretowanie_wykaz_dekretowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_dekretowanie_wykaz_atrybutowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_dekretowanie_bufor_atrybutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' Only the buffer and attribute adapters get the extended timeout, because they run the
        ' prepare queries and the save call.
        Fk_dekretowanie_bufor_atrybutyTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
        Fk_dekretowanie_wykaz_atrybutowTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub
    Private Sub FormDekretowanie_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        ' Data is loaded before the reset; if there are no decrees, the combo has nothing to offer
        ' and prepare stays disabled for this form instance.
        Laduj_dane()
        Zeruj_formularz()

        If DataSetDekretowanie.fk_dekretowanie_wykaz_dekretow.Rows.Count = 0 Then
            myButtonPrzygotuj_dekret.Enabled = False
        End If

    End Sub
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' If either the permission lookup or the decree fill throws, the connection error is
            ' shown and the remaining steps are skipped.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            Fk_dekretowanie_wykaz_dekretowTableAdapter.FillBy__dekrety_atrybutow(Me.DataSetDekretowanie.fk_dekretowanie_wykaz_dekretow)
            Funkcje.Message_Clear()
        Catch ex As Exception
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub
    Private Sub Zeruj_formularz()
        ReportViewerInsert.Clear()
        ReportViewerUpdate.Clear()
        ReportViewerDelete.Clear()
        TabPageInsert.Text = ""
        TabPageUpdate.Text = ""
        TabPageDelete.Text = ""
        ' Save stays disabled until a later prepare finds something to import.
        myButtonZapisz_dekret.Enabled = False
    End Sub
    Private Sub ButtonPrzygotuj_dekret_Click(sender As System.Object, e As System.EventArgs) Handles myButtonPrzygotuj_dekret.Click
        Try
            If uprawnienia.przegladanie = True Then
                ' Cleared before the fills so that rows from an earlier prepare cannot enable save
                ' on their own.
                nowe_pozycje = False
                Zeruj_formularz()

                Funkcje.Message_Connecting("Przygotowanie danych. Proszę czekać ...")
                Fk_dekretowanie_bufor_atrybutyTableAdapter.FillBy__nazwa__id_okres_bilansowy(DataSetDekretowanie.fk_dekretowanie_bufor_atrybuty, myComboBoxDekret.SelectedValue, id_okres_bilansowy)

                If DataSetDekretowanie.fk_dekretowanie_bufor_atrybuty.Rows.Count > 0 Then

                    ' Only the first buffer row's date is read; it keys the three queries below
                    ' and the later save.
                    data_wykonania_dekretu = DataSetDekretowanie.fk_dekretowanie_bufor_atrybuty.Rows(0)("data_wykonania_dekretu")

                    Fk_dekretowanie_wykaz_atrybutowTableAdapter.FillBy__atrybuty_do_dodania(DataSetDekretowanieInsert.fk_dekretowanie_wykaz_atrybutow, data_wykonania_dekretu, id_okres_bilansowy)
                    If DataSetDekretowanieInsert.fk_dekretowanie_wykaz_atrybutow.Rows.Count > 0 Then

                        TabPageInsert.Text = "Nowe atrybuty"

                        ' param(1) allocates two elements, indexes 0 and 1. Str adds a leading
                        ' space to non-negative numbers, so a period of 5 is passed as " 5".
                        Dim param(1) As Microsoft.Reporting.WinForms.ReportParameter
                        param(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Str(id_okres_bilansowy))
                        param(1) = New Microsoft.Reporting.WinForms.ReportParameter("tekst", "Zestawienie zawiera wykaz atrybutów które zostaną dopisane.")
                        ReportViewerInsert.LocalReport.SetParameters(param)
                        ReportViewerInsert.RefreshReport()
                        nowe_pozycje = True
                    End If
                    Fk_dekretowanie_wykaz_atrybutowTableAdapter.FillBy__atrybuty_do_zmodyfikowania(DataSetDekretowanieUpdate.fk_dekretowanie_wykaz_atrybutow, data_wykonania_dekretu, id_okres_bilansowy)
                    If DataSetDekretowanieUpdate.fk_dekretowanie_wykaz_atrybutow.Rows.Count > 0 Then

                        TabPageUpdate.Text = "Atrybuty do zmiany"

                        Dim param(1) As Microsoft.Reporting.WinForms.ReportParameter
                        param(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Str(id_okres_bilansowy))
                        param(1) = New Microsoft.Reporting.WinForms.ReportParameter("tekst", "Zestawienie zawiera wykaz atrybutów które zostaną zminenione.")
                        ReportViewerUpdate.LocalReport.SetParameters(param)
                        ReportViewerUpdate.RefreshReport()
                        nowe_pozycje = True
                    End If
                    Fk_dekretowanie_wykaz_atrybutowTableAdapter.FillBy__atrybuty_do_skasowania(DataSetDekretowanieDelete.fk_dekretowanie_wykaz_atrybutow, data_wykonania_dekretu, id_okres_bilansowy)
                    If DataSetDekretowanieDelete.fk_dekretowanie_wykaz_atrybutow.Rows.Count > 0 Then

                        TabPageDelete.Text = "Atrybuty do usunięcia"

                        Dim param(1) As Microsoft.Reporting.WinForms.ReportParameter
                        param(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Str(id_okres_bilansowy))
                        param(1) = New Microsoft.Reporting.WinForms.ReportParameter("tekst", "Zestawienie zawiera wykaz atrybutów które zostaną usunięte.")
                        ReportViewerDelete.LocalReport.SetParameters(param)
                        ReportViewerDelete.RefreshReport()
                        nowe_pozycje = True
                    End If

                    ' This call can only enable the button; disabling is done by Zeruj_formularz
                    ' earlier in this handler.
                    UstawButtonZapisz()

                    ' All three lists were empty, so the decree already matches and save stays
                    ' disabled.
                    If nowe_pozycje = False Then
                        Funkcje.MessageBox_Komunikat("Brak pozycji do importu, wszystkie atrybuty są zgodne !")
                    End If

                Else
                    ' No buffer rows for this decree and period: the date is not updated and save
                    ' remains disabled.
                    Funkcje.MessageBox_Komunikat("Brak danych !")
                End If

                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As SqlClient.SqlException
            ' Both handlers clear the status and show the same message; the SQL branch is caught
            ' first only because it is the more specific type.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem danych !", ex)
        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem danych !", ex)
        End Try
    End Sub

    Private Sub ComboBoxDekret_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles myComboBoxDekret.SelectedIndexChanged
        ' A new selection discards the preview and disables save, so an old date is never saved
        ' under a different decree.
        Zeruj_formularz()
    End Sub
    Private Sub ButtonZapisz_dekret_Click(sender As System.Object, e As System.EventArgs) Handles myButtonZapisz_dekret.Click
        Dim tekst As String

        ' Permission is checked before asking for confirmation; without it, nothing is called.
        If uprawnienia.uruchamianie = True Then

            tekst = "Zapisać atrybuty ?"

            If Funkcje.MessageBox_Pytanie(tekst) = Windows.Forms.DialogResult.Yes Then

                Funkcje.Message_Connecting("Zapis atrybutów. Proszę czekać ...")
                Try
                    ' Uses the date and period from the last successful prepare, not the current
                    ' combo value.
                    Fk_dekretowanie_bufor_atrybutyTableAdapter.fk_dekretowanie_zapisz_import(data_wykonania_dekretu, id_okres_bilansowy)

                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Komunikat("Atrybuty zostały zapisane.")
                    ' Disabled only on success; after an error the button stays enabled so the
                    ' same import can be retried.
                    myButtonZapisz_dekret.Enabled = False

                Catch ex1 As SqlClient.SqlException
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystąpił problem z zapisem !", ex1)
                Catch ex As Exception
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystąpił problem z zapisem !", ex)
                End Try
            End If
        Else
            Funkcje.MessageBox_Komunikat("Brak uprawnień (uruchamianie) do zapisu atrybutów.")
        End If
    End Sub
    Private Sub UstawButtonZapisz()
        ' Never sets False, so a negative result does not undo an enable made elsewhere.
        If nowe_pozycje = True Then
            myButtonZapisz_dekret.Enabled = True
        End If
    End Sub

End Class
