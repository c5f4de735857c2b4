' Prepares a VAT register report for one register and a range of entry numbers within a period,
' shown in a ReportViewer. The constructor stores the balance period, period and register type,
' and attaches the table adapters to the shared database connection. On load, Laduj_dane reads the
' user's permissions and fills the lookup tables. The form then preselects the given period and
' the first register. The prepare button needs Laduj_dane to have succeeded first, because it
' reads the permissions and the first print-header row.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieRejestrowVat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sent with the user ID to the database to fetch this form's permissions.
    ''' </summary>
    Private Const sygnatura As String = "ZESTAWIENIE_REJESTROW_VAT"

    ''' <summary>
    ''' Set only in Laduj_dane; the prepare button checks its przegladanie flag before building the
    ''' report.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia

    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private typ_rejestru As Stale.TypRejestru
    Private typ_rejestru_nazwa As String

    'W Konstruktorze przekazujemy nr ID 
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_typ_rejestru As Integer)

        Me.InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        ' The integer is converted to the enum unchecked. A value other than purchase or sales
        ' leaves the title and typ_rejestru_nazwa unset.
        typ_rejestru = par_typ_rejestru

        'tutaj dla każdego TableAdaptera ustawiamy Connection
        'ustawiamy także CommandTimeout jeśli jest wywoływana procedura SQL

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_rejestryTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_typy_rejestrowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_rejestr_vatTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_rejestr_vatTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub

    ''' <summary>
    ''' Data must be loaded before the SelectedValue assignments, otherwise the comboboxes have no
    ''' items to match.
    ''' </summary>
    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'ładujemy dane dla comboBoxów   
        Laduj_dane()

        'jeśli przekazana została wartość okres, to ustawiamy wybrany index okresu
        myComboBoxMiesiac.SelectedValue = id_okres

        ' Guards against a balance period with no registers of this type; the register combobox
        ' then stays unselected.
        If DataSetWspolne.fk_wspolne_rejestry.Rows.Count > 0 Then
            myComboBoxRejestr.SelectedValue = CType(DataSetWspolne.fk_wspolne_rejestry.Rows(0), DataSetWspolne.fk_wspolne_rejestryRow).id_rejestr
        End If

        If typ_rejestru = Stale.TypRejestru.Dokumenty_zakupu Then
            typ_rejestru_nazwa = "Rejestr VAT zakupu"
            Me.Text = typ_rejestru_nazwa
        ElseIf typ_rejestru = Stale.TypRejestru.Dokumenty_sprzedazy Then
            typ_rejestru_nazwa = "Rejestr VAT sprzedaży"
            Me.Text = typ_rejestru_nazwa
        End If

    End Sub

    Private Sub Laduj_dane()
        'procedura ładuje dane dla kontrolek

        Try

            Funkcje.Message_Connecting()

            'ustalamy uprawnienia obecnego użytkownika do tego formularza
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ' Periods and registers are filtered by the constructor's balance period, and
            ' registers also by type, so the comboboxes offer only matching choices.
            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_rejestryTableAdapter.FillBy__id_okres_bilansowy__typ_rejestru(DataSetWspolne.fk_wspolne_rejestry, id_okres_bilansowy, typ_rejestru)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_typy_rejestrowTableAdapter.Fill(DataSetWspolne.fk_wspolne_typy_rejestrow)

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' Disabling the button stops a report from being built without permissions or header
            ' rows after a failed load.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        'Procedura która przygotowuje wydruk
        Try
            If uprawnienia.przegladanie Then

                ReportViewer1.Clear()

                'informacja oczekiwania
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                ' The month, register and entry-number range from the controls limit the rows the
                ' report receives.
                Fk_wydruk_rejestr_vatTableAdapter.Fill(DataSetRejestryVAT.fk_wydruk_rejestr_vat, CInt(myComboBoxMiesiac.SelectedValue), CInt(myComboBoxRejestr.SelectedValue), MyIntegerBoxNumerPozycjiOd.myValue, MyIntegerBoxNumerPozycjiDo.myValue)

                'dodajemy parametry
                Dim rp(10) As ReportParameter

                ' rp(10) declares eleven elements, indexes 0 to 10, and each is filled before
                ' SetParameters.
                rp(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                rp(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                ' CType on an enum gives its numeric value as text, not the member name.
                rp(2) = New ReportParameter("typ_rejestru", Trim(CType(typ_rejestru, String)), False)
                rp(3) = New ReportParameter("id_rejestr", Trim(myComboBoxRejestr.SelectedValue.ToString), False)
                rp(4) = New ReportParameter("numer_pozycji_od", Trim(MyIntegerBoxNumerPozycjiOd.myValue.ToString), False)
                rp(5) = New ReportParameter("numer_pozycji_do", Trim(MyIntegerBoxNumerPozycjiDo.myValue.ToString), False)
                ' Only the first header row is used; an empty header table throws here and ends in
                ' the error message below.
                rp(6) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                rp(7) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
                rp(8) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                rp(9) = New ReportParameter("rejestr", Trim(myComboBoxRejestr.Text), False)
                ' Trim of Nothing returns an empty string, so an unrecognised register type yields
                ' a blank name.
                rp(10) = New ReportParameter("typ_rejestru_nazwa", Trim(typ_rejestru_nazwa), False)

                ReportViewer1.LocalReport.SetParameters(rp)

                'na końcu odświeżamy wydruk
                Me.ReportViewer1.RefreshReport()

                Funkcje.Message_Clear()

            Else
                ' The report is left as it was; no data is fetched without viewing rights.
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As Exception
            ' Clears the waiting message before the error box appears.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub

End Class
