' Builds and shows a journal summary report for one balance period and a chosen month. The
' constructor stores the period ids and gives every table adapter the shared database connection.
' Load fills the lookup tables, reads the user's rights for this form and sets default filter
' values. The prepare button checks the viewing right, fills the report data set from the filters,
' passes eleven parameters to the local report and refreshes the viewer.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieDziennikow

    ''' <summary>
    ''' Key used in Laduj_dane to look up the current user's rights for this form.
    ''' </summary>
    Dim sygnatura As String = "ZESTAWIENIE_DZIENNIKOW"

    ''' <summary>
    ''' Set only in Laduj_dane; the prepare handler reads its przegladanie flag.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia


    Dim id_okres_bilansowy As Integer = 0

    Dim id_okres As Integer = 0

    Public Sub New(par_id_okres_bilansowy As Integer, par_id_okres As Integer)

        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True) ' enable double click (Form.DoubleClick-event)
        Me.SetStyle(ControlStyles.StandardClick, True) ' enable click (Form.Click-event)

        id_okres_bilansowy = par_id_okres_bilansowy

        id_okres = par_id_okres

        ' The connections must be set here, before Load calls Fill on these adapters.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()

        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()


        Fk_wspolne_typy_dziennikowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()


        Fk_wydruk_dziennikowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        ' Only the report data adapter is given the configured command timeout.
        Fk_wydruk_dziennikowTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)


    End Sub

    Private Sub FormWydrukZestawienieSaldObrotow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Lookup tables are filled first so the month combo already holds the rows that id_okres
        ' selects.
        Laduj_dane()

        myComboBoxMiesiac.SelectedValue = id_okres

        ' "Podsumowania" matches neither branch in the prepare handler, so the default print type
        ' maps to "2".
        myComboBoxTypWydruku.Text = "Podsumowania"

        myComboBoxTypDziennika.SelectedValue = 1

    End Sub


    Private Sub Laduj_dane()

        Try

            Funkcje.Message_Connecting()

            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)

            Fk_wspolne_okresy_bilansoweTableAdapter.Fill(DataSetWspolne.fk_wspolne_okresy_bilansowe)

            Fk_wspolne_typy_dziennikowTableAdapter.Fill(DataSetWspolne.fk_wspolne_typy_dziennikow)

            ' Only months of the given balance period, in descending numer_okresu order.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            Funkcje.Message_Clear()

        Catch ex As Exception

            ' If any load step fails, no report can be prepared from this form.
            myButtonPrzygotuj.Enabled = False

            Funkcje.Message_NotConnected()

        End Try

    End Sub


    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click


        Dim id_typ_wydruku As String


        Try

            If uprawnienia.przegladanie Then

                ' "Analityczny" gives "0", "Syntetyczny" gives "1", and any other text, such as
                ' the default "Podsumowania", gives "2".
                id_typ_wydruku = CStr(IIf(myComboBoxTypWydruku.Text = "Analityczny", "0", IIf(myComboBoxTypWydruku.Text = "Syntetyczny", "1", "2")))

                ReportViewer1.Clear()

                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                ' Fills the report rows from the current filters; the user id is passed along as
                ' well.
                Fk_wydruk_dziennikowTableAdapter.Fill(DataSetDzienniki.fk_wydruk_dziennikow, id_okres_bilansowy, CInt(myComboBoxMiesiac.SelectedValue), myMaskedTextBoxDziennik.Text, MyIntegerBoxNumer_dokumentu_od.myValue, MyIntegerBoxNumer_dokumentu_do.myValue, CInt(myComboBoxTypDziennika.SelectedValue), Stan.oBazaDanych.UserID)

                ' The bound 10 gives eleven slots, 0 to 10, and each one is filled before
                ' SetParameters.
                Dim oParametr(10) As Microsoft.Reporting.WinForms.ReportParameter

                oParametr(0) = New ReportParameter("par_id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                oParametr(1) = New ReportParameter("par_id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                oParametr(2) = New ReportParameter("par_dziennik", Trim(myMaskedTextBoxDziennik.Text), False)
                ' Str puts a leading space before a non-negative number, so Str(5) gives " 5", and
                ' Trim turns that into "5".
                oParametr(3) = New ReportParameter("par_numer_od", Trim(Str(MyIntegerBoxNumer_dokumentu_od.myValue)), False)
                oParametr(4) = New ReportParameter("par_numer_do", Trim(Str(MyIntegerBoxNumer_dokumentu_do.myValue)), False)
                oParametr(5) = New ReportParameter("par_typ_dziennika", myComboBoxTypDziennika.SelectedValue.ToString, False)
                oParametr(6) = New ReportParameter("par_typ_wydruku", id_typ_wydruku, False)

                ' Header text comes from the first header row; an empty header table throws and
                ' ends in the catch below.
                oParametr(7) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                oParametr(8) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)

                oParametr(9) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)

                oParametr(10) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)

                ReportViewer1.LocalReport.SetParameters(oParametr)

                ReportViewer1.RefreshReport()

                Stan.oMdiForm.WyswietlKomunikat("", 0)

            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception

            ' Clears the waiting message so it does not stay shown after a failure.
            Stan.oMdiForm.WyswietlKomunikat("", 0)

            MessageBox.Show("Wystapił problem z przygotowaniem raportu !")

        End Try


    End Sub

End Class
