' Prints an invoice summary grouped by journal for one month of a balance period, for either
' purchase or sales registers. The constructor stores the period and register type and points
' every table adapter at the shared database connection. Loading the form fills the lookup
' datasets, reads the user's permissions and preselects the month. Clicking the prepare button,
' when viewing is permitted, fills the report table from the filter fields and passes the same
' filters plus print headers to the local report viewer. Permissions are read only during load, so
' the button depends on load having run first.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieFakturWgDziennikow

    ''' <summary>
    ''' Form signature sent with the user ID to look up this user's permissions for this report.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_FAKTUR_WG_DZIENNIKOW"
    Private uprawnienia As Funkcje.Uprawnienia

    Private id_okres_bilansowy As Int32 = 0
    Private id_okres As Int32 = 0
    Private typ_rejestru As Stale.TypRejestru
#Region "Inicjacja"
    Public Sub New(par_id_okres_bilansowy As Int32, par_id_okres As Int32, par_typ_rejestru As Integer)

        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        ' The Integer argument is assigned straight to the enum field, so any number is accepted
        ' without a range check.
        typ_rejestru = par_typ_rejestru

        ' Every adapter is given the same connection object, so lookups and the report query run
        ' on one connection.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_typy_rejestrowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_faktur_wg_dziennikowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report query adapter gets the configured command timeout; the lookup adapters
        ' keep their default.
        Fk_wydruk_faktur_wg_dziennikowTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub

    Private Sub FormWydruk_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' Set after Laduj_dane has filled the periods table, so the passed period can match a
        ' loaded row.
        myComboBoxMiesiac.SelectedValue = id_okres
        ' Any other register type keeps the title set in the designer.
        If typ_rejestru = Stale.TypRejestru.Dokumenty_zakupu Then
            Me.Text = "Zestawienie faktur zakupu wg dzienników"
        ElseIf typ_rejestru = Stale.TypRejestru.Dokumenty_sprzedazy Then
            Me.Text = "Zestawienie faktur sprzedaży wg dzienników"
        End If
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Loads only the months of the balance period passed to the constructor, ordered by
            ' month number descending.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_typy_rejestrowTableAdapter.Fill(DataSetWspolne.fk_wspolne_typy_rejestrow)

            Funkcje.Message_Clear()
        Catch ex As Exception
            ' On any load failure the prepare button is disabled, so no report can run without
            ' permissions and lookup data.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

#End Region

#Region "Przygotuj raport"
    Private Sub ButtonPrzygotuj_Click(sender As System.Object, e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try
            If uprawnienia.przegladanie Then

                ' Clears the previous report before the new data is loaded.
                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                ' Text range bounds are trimmed before use, while the position bounds pass the
                ' integer boxes' myValue.
                Fk_wydruk_faktur_wg_dziennikowTableAdapter.Fill(DataSetRejestryVAT.fk_wydruk_faktur_wg_dziennikow,
                                                                myComboBoxMiesiac.SelectedValue,
                                                                typ_rejestru,
                                                                Trim(MyStringBoxRejestr_od.Text),
                                                                Trim(MyStringBoxRejestr_do.Text),
                                                                Trim(MyStringBoxDziennik_od.Text),
                                                                Trim(MyStringBoxDziennik_do.Text),
                                                                MyIntegerBoxPozycja_od.myValue,
                                                                MyIntegerBoxPozycja_do.myValue)

                ' Declares 12 parameters (indices 0 to 11); each name must match a parameter
                ' defined in the local report.
                Dim reportParameter(11) As ReportParameter
                reportParameter(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                reportParameter(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                reportParameter(2) = New ReportParameter("typ_rejestru", Trim(typ_rejestru), False)
                reportParameter(3) = New ReportParameter("rejestr_od", Trim(MyStringBoxRejestr_od.Text), False)
                reportParameter(4) = New ReportParameter("rejestr_do", Trim(MyStringBoxRejestr_do.Text), False)
                ' The position bounds are sent as the boxes' trimmed text, not as myValue, so the
                ' report shows what the user typed.
                reportParameter(5) = New ReportParameter("pozycja_od", Trim(MyIntegerBoxPozycja_od.Text), False)
                reportParameter(6) = New ReportParameter("pozycja_do", Trim(MyIntegerBoxPozycja_do.Text), False)
                reportParameter(7) = New ReportParameter("dziennik_od", Trim(MyStringBoxDziennik_od.Text), False)
                reportParameter(8) = New ReportParameter("dziennik_do", Trim(MyStringBoxDziennik_do.Text), False)
                ' Headers come from the first row of the header table; if that table is empty this
                ' throws and the catch below reports it.
                reportParameter(9) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                reportParameter(10) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                reportParameter(11) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                ReportViewer1.LocalReport.SetParameters(reportParameter)
                ReportViewer1.RefreshReport()

                Funkcje.Message_Clear()

            Else
                ' Without the viewing permission nothing is queried and the viewer keeps its
                ' current content.
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Clears the waiting message first so it does not stay visible behind the error
            ' dialog.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub

#End Region

End Class
