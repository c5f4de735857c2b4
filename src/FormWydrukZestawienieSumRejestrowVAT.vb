' Builds a printable summary of VAT register totals for one month and an optional register range,
' shown in a ReportViewer. The constructor stores the balance period, month and register type, and
' points every table adapter at the shared database connection. On load the form reads the user's
' permissions, fills the lookup tables, preselects the month and sets the title from the register
' type. The prepare button fills the report data set and hands nine parameters to the local report
' before refreshing it.
Imports Microsoft.Reporting.WinForms
Public Class FormWydrukZestawienieSumRejestrowVat

    ''' <summary>
    ''' Identifies this form when asking the database for the current user's permissions.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_SUM_REJESTROW_VAT"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private typ_rejestru As Stale.TypRejestru
    ''' <summary>
    ''' Set only for purchase or sales registers; for any other type it stays unset and the title is
    ''' unchanged.
    ''' </summary>
    Private typ_rejestru_nazwa As String

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, par_id_okres As Integer, ByVal par_typ_rejestru As Integer)
        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()

        ' Obsługa kliknięcia na myszkę, dwukliknięcie
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' Dodaj wszelkie inicjowanie po wywołaniu InitializeComponent().
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        typ_rejestru = DirectCast(par_typ_rejestru, Stale.TypRejestru)
        ' Every adapter gets the same connection object, so all queries go to the database the
        ' application is logged into.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_typy_rejestrowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_sumy_rejestrow_vatTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' The longer command timeout is set only on the report adapter, not on the lookup
        ' adapters.
        Fk_wydruk_sumy_rejestrow_vatTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' The month is preselected only after Laduj_dane has filled the period tables.
        Me.myComboBoxMiesiac.SelectedValue = id_okres
        If typ_rejestru = Stale.TypRejestru.Dokumenty_zakupu Then
            typ_rejestru_nazwa = "Rejestry VAT zakupu"
            Me.Text = typ_rejestru_nazwa
        ElseIf typ_rejestru = Stale.TypRejestru.Dokumenty_sprzedazy Then
            typ_rejestru_nazwa = "Rejestry VAT sprzedaży"
            Me.Text = typ_rejestru_nazwa
        End If
    End Sub

    Private Sub Laduj_dane()
        Try
            ' Odczyt uprawnień
            Funkcje.Message_Connecting()
            ' The decoded permissions are kept in a field because the prepare button checks them
            ' later.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Only the months of the balance period given to the constructor are loaded, newest
            ' first.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_typy_rejestrowTableAdapter.Fill(DataSetWspolne.fk_wspolne_typy_rejestrow)

            Funkcje.Message_Clear()
        Catch ex As System.Exception
            ' If any read fails, the prepare button is disabled, so no report can be built without
            ' permissions or header data.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        Try
            ' Only the viewing right is checked; without it the user just gets a message.
            If uprawnienia.przegladanie.Equals(True) Then
                ' Dane raportu
                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                ' The register bounds are trimmed here and again for parameters 3 and 4, so the
                ' report shows the same filter that selected its rows.
                Fk_wydruk_sumy_rejestrow_vatTableAdapter.Fill(Me.DataSetRejestryVAT.fk_wydruk_sumy_rejestrow_vat, Me.myComboBoxMiesiac.SelectedValue, typ_rejestru, Trim(Me.MyStringBoxRejestr_od.Text), Trim(Me.MyStringBoxRejestr_do.Text))

                ' Parametry raportu
                Dim Parameters(8) As ReportParameter
                Parameters(0) = New ReportParameter("id_okres_bilansowy", Trim(Me.id_okres_bilansowy.ToString), False)
                Parameters(1) = New ReportParameter("id_okres", Me.myComboBoxMiesiac.SelectedValue.ToString, False)
                Parameters(2) = New ReportParameter("typ_rejestru", Trim(CType(typ_rejestru, Integer)), False)
                Parameters(3) = New ReportParameter("rejestr_od", Trim(Me.MyStringBoxRejestr_od.Text), False)
                Parameters(4) = New ReportParameter("rejestr_do", Trim(Me.MyStringBoxRejestr_do.Text), False)

                ' Nagłówek raportu
                Parameters(5) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                Parameters(6) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)

                ' Miesiąc 
                Parameters(7) = New ReportParameter("miesiac", Trim(Me.myComboBoxMiesiac.Text), False)

                ' Nazwa raportu
                Parameters(8) = New ReportParameter("typ_rejestru_nazwa", Trim(typ_rejestru_nazwa), False)

                ' Parameters must be set before RefreshReport so that the rendering uses them.
                Me.ReportViewer1.LocalReport.SetParameters(Parameters)
                Me.ReportViewer1.RefreshReport()
                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Clears the waiting message before the error box is shown.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

End Class
