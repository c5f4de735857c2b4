''' <summary>
''' Prepares a cash report for one cash account within a balance period and shows it in
''' ReportViewer1. The constructor stores the balance-period and period ids and connects every table
''' adapter to the shared database connection. On load, Laduj_dane reads the user's rights and fills
''' the lookup tables, then the month and currency combos are preselected and UstawDaty sets the
''' date range to the chosen month. Choosing another month resets the dates only until the user
''' edits them, as tracked by ZmienionoDaty. The prepare button checks the rights and that both
''' dates lie in the selected month, fills the report table and passes twelve parameters to the
''' local report.
''' </summary>
Public Class FormWydrukRaportKasowyZKonta
    ''' <summary>
    ''' Form signature passed with the user id to the rights lookup in Laduj_dane.
    ''' </summary>
    Private ReadOnly sygnatura As String = "RAPORT_KASOWY"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Set whenever either date picker changes and cleared at the end of UstawDaty, so it stays
    ''' True only after the user edits a date.
    ''' </summary>
    Private ZmienionoDaty As Boolean = False

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        'Nadanie polaczenia do bazy danych
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        Fk_wydruk_raportu_kasowego_z_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        ' The command timeout is applied only to the report adapter, whose Fill runs the report
        ' query.
        Fk_wydruk_raportu_kasowego_z_kontaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub

    Private Sub FormWydrukZestawienieSaldObrotow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Laduj_dane()

        ' Laduj_dane must run first so the combos have rows to select; UstawDaty is then called
        ' directly so the dates are set even if the selection raised no change event.
        myComboBoxMiesiac.SelectedValue = id_okres
        MyComboBoxWaluta.SelectedValue = "-1"
        UstawDaty()
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' If the rights lookup or any Fill throws, the catch below disables the prepare
            ' button, so no report can be requested without loaded data.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.Fill(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Only periods of the balance period given to the constructor are loaded, ordered by
            ' descending period number.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(DataSetWspolne.fk_wspolne_waluty)
            ' Only cash accounts of the same balance period are loaded for the account combo.
            Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__kasowe(DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy)

            Funkcje.Message_Clear()
        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        Dim row As DataSetWspolne.fk_wspolne_okresyRow
        Dim nRok As Integer = 0
        Dim nMiesiac As Integer = 0
        Dim bOK As Boolean = True

        If uprawnienia.przegladanie Then
            ' With no matching period, nRok and nMiesiac stay 0, so the date check below fails and
            ' the wrong-dates message is shown.
            row = DataSetWspolne.fk_wspolne_okresy.FindByid_okres(myComboBoxMiesiac.SelectedValue)
            If row IsNot Nothing Then
                nRok = row.rok
                nMiesiac = row.miesiac
            End If

            ' Both dates must have the period's year and month; for period 2024-03, 1 Mar to 15
            ' Mar passes, while 1 Mar to 1 Apr fails.
            bOK = bOK And nRok = MyDataTimePickerDataOd.Value.Year
            bOK = bOK And nRok = MyDataTimePickerDataDo.Value.Year
            bOK = bOK And nMiesiac = MyDataTimePickerDataOd.Value.Month
            bOK = bOK And nMiesiac = MyDataTimePickerDataDo.Value.Month

            If bOK Then
                Try
                    ReportViewer1.Clear()

                    Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                    ' Val turns the combo values into numbers; the arguments follow the adapter's
                    ' parameter order, ending with the user id.
                    Fk_wydruk_raportu_kasowego_z_kontaTableAdapter.Fill(DataSetDzienniki.fk_wydruk_raportu_kasowego_z_konta,
                                                                        id_okres_bilansowy,
                                                                        Val(myComboBoxMiesiac.SelectedValue),
                                                                        MyDataTimePickerDataOd.Value,
                                                                        MyDataTimePickerDataDo.Value,
                                                                        Val(MyComboBoxKonto.SelectedValue),
                                                                        Val(MyComboBoxWaluta.SelectedValue),
                                                                        Stan.oBazaDanych.UserID)
                    ' The upper bound 11 gives twelve slots, indices 0 to 11, one per report
                    ' parameter.
                    Dim param(11) As Microsoft.Reporting.WinForms.ReportParameter
                    param(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                    param(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                    param(2) = New Microsoft.Reporting.WinForms.ReportParameter("data_od", Trim(MyDataTimePickerDataOd.Value.ToString), False)
                    param(3) = New Microsoft.Reporting.WinForms.ReportParameter("data_do", Trim(MyDataTimePickerDataDo.Value.ToString), False)
                    param(4) = New Microsoft.Reporting.WinForms.ReportParameter("id_konto", MyComboBoxKonto.SelectedValue.ToString, False)
                    param(5) = New Microsoft.Reporting.WinForms.ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                    ' Both header texts come from the first row of the header table; if it has no
                    ' rows, the exception is caught below and reported as an error.
                    param(6) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows.Item(0).Item("naglowek1").ToString, False)
                    param(7) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows.Item(0).Item("naglowek2").ToString, False)
                    param(8) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                    param(9) = New Microsoft.Reporting.WinForms.ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                    param(10) = New Microsoft.Reporting.WinForms.ReportParameter("konto", Trim(MyComboBoxKonto.Text), False)
                    param(11) = New Microsoft.Reporting.WinForms.ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)

                    ' Parameters must be set before RefreshReport so the report renders with them.
                    ReportViewer1.LocalReport.SetParameters(param)
                    ReportViewer1.RefreshReport()

                    Funkcje.Message_Clear()
                Catch ex As Exception
                    ' The status message is cleared before the error box so it does not remain
                    ' visible after a failure.
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
                End Try
            Else
                Funkcje.MessageBox_Komunikat("Wprowadzono nieprawidłowe daty !")
            End If
        Else
            Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
        End If
    End Sub

    ''' <summary>
    ''' Both pickers share this handler, so changes made by UstawDaty also set the flag; UstawDaty
    ''' clears it afterwards.
    ''' </summary>
    Private Sub MyDataTimePickerData_ValueChanged(sender As Object, e As EventArgs) Handles MyDataTimePickerDataOd.ValueChanged, MyDataTimePickerDataDo.ValueChanged
        ZmienionoDaty = True
    End Sub

    Private Sub myComboBoxMiesiac_SelectedIndexChanged(sender As Object, e As EventArgs) Handles myComboBoxMiesiac.SelectedIndexChanged
        If Not ZmienionoDaty Then 'Zmiana daty wymuszona przez zmiane okresy. Traktowane jako część ładowania danych
            UstawDaty()
        End If
    End Sub

    Private Sub UstawDaty()
        Dim start As Date
        Dim row As DataSetWspolne.fk_wspolne_okresyRow

        row = DataSetWspolne.fk_wspolne_okresy.FindByid_okres(myComboBoxMiesiac.SelectedValue)
        If row IsNot Nothing Then
            ' For rok 2024 and miesiac 2, the range is 1 Feb 2024 to 29 Feb 2024, because
            ' AddMonths gives 1 Mar and one day is subtracted.
            start = New Date(row.rok, row.miesiac, 1)
            MyDataTimePickerDataOd.Value = start
            MyDataTimePickerDataDo.Value = start.AddMonths(1).AddDays(-1)
        Else
            ' With no matching period, both dates become today, so preparing succeeds only if the
            ' selected period matches the current month.
            MyDataTimePickerDataOd.Value = Today
            MyDataTimePickerDataDo.Value = Today
        End If
        ' Cleared last because setting the pickers above raised ValueChanged and set the flag to
        ' True.
        ZmienionoDaty = False
    End Sub

End Class
