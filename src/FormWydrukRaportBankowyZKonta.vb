' A Windows form that prepares a bank report for one account over a date range inside a chosen
' month of a balance period. On load it fills the lookup tables (periods, print headers,
' currencies, bank accounts) through table adapters that share one database connection, then fills
' the date pickers from the selected month. The prepare button checks the view permission and that
' both dates lie in the selected month, then fills the report table and hands the report viewer
' twelve text parameters. The flag ZmienionoDaty is shared between the picker and month handlers
' so that dates the user has edited are kept when the month changes.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukRaportBankowyZKonta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed with the user ID to the permission lookup in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "RAPORT_BANKOWY"
    ''' <summary>
    ''' Stays at its default if Laduj_dane fails, but the prepare button is disabled in that case.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0

    ''' <summary>
    ''' Set whenever either picker changes; while it is True, a month change leaves the picker dates
    ''' alone.
    ''' </summary>
    Dim ZmienionoDaty As Boolean = False

    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        '' This call is required by the Windows Form Designer.
        InitializeComponent()
        '' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Every adapter and the helper SQL object use the same connection object held by Stan.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_raportu_bankowego_z_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report query gets the configured command timeout.
        Fk_wydruk_raportu_bankowego_z_kontaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub

    Private Sub FormWydrukZestawienieSaldObrotow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' The lookup tables must be filled before this; setting the value can raise
        ' SelectedIndexChanged, which calls UstawDaty while the flag is still False.
        myComboBoxMiesiac.SelectedValue = id_okres
        MyComboBoxWaluta.SelectedValue = "-1"
        ' Called directly as well, so the pickers match the month even if no index-change event
        ' was raised.
        UstawDaty()
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' The permission code for this form's signature is decoded into flags such as
            ' przegladanie.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)
            Me.Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__bankowe(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy)
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Blocks report preparation when the lookup data could not be loaded.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        If uprawnienia.przegladanie = False Then
            Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            Exit Sub
        End If

        Dim rok As Integer = 0
        Dim miesiac As Integer = 0
        Dim daty_poprawnie As Boolean = True

        Dim row As DataSetWspolne.fk_wspolne_okresyRow

        ' If the selected period is not found, rok and miesiac stay 0 and the checks below fail.
        row = Me.DataSetWspolne.fk_wspolne_okresy.FindByid_okres(myComboBoxMiesiac.SelectedValue)
        If row Is Nothing = False Then
            rok = row.rok
            miesiac = row.miesiac
        End If

        ' Both dates must have the period's year and month; for example, a "to" date in the
        ' following month fails the check.
        daty_poprawnie = daty_poprawnie And (rok = MyDataTimePickerDataOd.Value.Year)
        daty_poprawnie = daty_poprawnie And (rok = MyDataTimePickerDataDo.Value.Year)

        daty_poprawnie = daty_poprawnie And (miesiac = MyDataTimePickerDataOd.Value.Month)
        daty_poprawnie = daty_poprawnie And (miesiac = MyDataTimePickerDataDo.Value.Month)

        If daty_poprawnie = True Then
        Else
            Funkcje.MessageBox_Komunikat("Wprowadzono nieprawidłowe daty !")
            Exit Sub
        End If

        Try
            ReportViewer1.Clear()
            Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
            ' Val turns the combo values into numbers for the query; the user ID is passed as
            ' well.
            Fk_wydruk_raportu_bankowego_z_kontaTableAdapter.Fill(DataSetDzienniki.fk_wydruk_raportu_bankowego_z_konta,
                                                                  id_okres_bilansowy,
                                                                  Val(myComboBoxMiesiac.SelectedValue),
                                                                  MyDataTimePickerDataOd.Value,
                                                                  MyDataTimePickerDataDo.Value,
                                                                  Val(MyComboBoxKonto.SelectedValue),
                                                                  Val(MyComboBoxWaluta.SelectedValue),
                                                                  Stan.oBazaDanych.UserID)

            ' Twelve text parameters; each name must match a parameter in the local report, and
            ' False keeps it hidden in the viewer.
            Dim param(12 - 1) As ReportParameter
            param(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
            param(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
            param(2) = New ReportParameter("data_od", Trim(MyDataTimePickerDataOd.Value.ToString), False)
            param(3) = New ReportParameter("data_do", Trim(MyDataTimePickerDataDo.Value.ToString), False)
            param(4) = New ReportParameter("id_konto", MyComboBoxKonto.SelectedValue.ToString, False)
            param(5) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
            ' Uses only the first header row; an empty header table makes Rows(0) throw, and that
            ' is handled by the Catch below.
            param(6) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
            param(7) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
            param(8) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
            param(9) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
            param(10) = New ReportParameter("konto", Trim(MyComboBoxKonto.Text), False)
            param(11) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
            ReportViewer1.LocalReport.SetParameters(param)
            Me.ReportViewer1.RefreshReport()
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Clears the progress message before the error box is shown.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub

    Private Sub MyDataTimePickerData_ValueChanged(sender As Object, e As EventArgs) Handles MyDataTimePickerDataDo.ValueChanged, MyDataTimePickerDataOd.ValueChanged
        ZmienionoDaty = True
    End Sub

    Private Sub myComboBoxMiesiac_SelectedIndexChanged(sender As Object, e As EventArgs) Handles myComboBoxMiesiac.SelectedIndexChanged
        ' Dates the user entered by hand are kept when the month changes.
        If ZmienionoDaty = False Then
            UstawDaty()
        End If
    End Sub
    Private Sub UstawDaty()
        Dim row As DataSetWspolne.fk_wspolne_okresyRow
        row = Me.DataSetWspolne.fk_wspolne_okresy.FindByid_okres(myComboBoxMiesiac.SelectedValue)
        If row Is Nothing = False Then
            ' Range runs from the first to the last day of the period's month; for month 2 in a
            ' non-leap year, 1 + 1 month - 1 day gives the 28th.
            Dim data As New Date(row.rok, row.miesiac, 1)
            MyDataTimePickerDataOd.Value = data
            MyDataTimePickerDataDo.Value = data.AddMonths(1).AddDays(-1)
        Else
            ' Without a matching period both pickers show today; prepare still rejects this,
            ' because rok stays 0.
            MyDataTimePickerDataOd.Value = Today
            MyDataTimePickerDataDo.Value = Today
        End If
        ' Setting the pickers above raised ValueChanged and set the flag, so it is reset to keep
        ' following month changes.
        ZmienionoDaty = False
    End Sub

End Class
