' A report form that prints the journal entries from a chosen journal and month, filtered by a
' range of document numbers. The constructor stores the balance-period and period ids and binds
' every table adapter and Funkcje.SQL to the shared connection. On load, Laduj_dane reads the form
' permission and fills the lookup tables, and then the month and the first journal are
' preselected. The button checks the form permission and then the journal permission, fills the
' report table and passes ten parameters to ReportViewer1.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieDekretowZDziennikow

    ''' <summary>
    ''' Passed with the user ID to fk_uprawnienia_do_formularza, so this key decides the form-level
    ''' permission.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_DEKRETOW_Z_DZIENNIKOW"
    ''' <summary>
    ''' Set in Laduj_dane and read in ButtonPrzygotuj_Click before any report is built.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Both ids come only from the constructor and filter every query on this form.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dziennikiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_dekretow_z_dziennikaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the configured timeout; the lookup adapters keep their own.
        Fk_wydruk_dekretow_z_dziennikaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub
    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Laduj_dane()


        ' Laduj_dane has to run first, because the journal chosen below is taken from a table that
        ' it fills.
        myComboBoxMiesiac.SelectedValue = id_okres

        ' If the balance period has no journals, no journal is preselected and the combo keeps its
        ' default.
        If Me.DataSetWspolne.fk_wspolne_dzienniki.Rows.Count > 0 Then
            myComboBoxDziennik.SelectedValue = DirectCast(Me.DataSetWspolne.fk_wspolne_dzienniki.Rows(0), DataSetWspolne.fk_wspolne_dziennikiRow).id_dziennik
        End If

    End Sub
    ''' <summary>
    ''' Ładowanie danych do formularza
    ''' </summary>
    Private Sub Laduj_dane()

        Try

            Funkcje.Message_Connecting()

            ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Sprawdznie uprawnienia dla użytkownika
            ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))


            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            ' The journal type argument is -1, while the balance period filters the rows.
            Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika(Me.DataSetWspolne.fk_wspolne_dzienniki, id_okres_bilansowy, -1)

            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)

            Funkcje.Message_Clear()

        Catch ex1 As Exception

            ' If any load step fails, the button is disabled, so the report cannot be requested
            ' with unread permissions.
            myButtonPrzygotuj.Enabled = False

            ' WYSWIETLANIE KOMUNIKATU
            Funkcje.Message_NotConnected(ex1)

        End Try

    End Sub
    ''' <summary>
    ''' Generowanie raportu
    ''' </summary>
    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click

        Try


            If uprawnienia.przegladanie = True Then

                ' This local shadows the field and checks the permission for the selected journal
                ' within the balance period.
                Dim uprawnienia As Funkcje.Uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_dziennika_by_id(Stan.oBazaDanych.UserID, id_okres_bilansowy, myComboBoxDziennik.SelectedValue))

                ' The viewer is cleared before the journal check, so a denied journal leaves it
                ' empty.
                ReportViewer1.Clear()

                If uprawnienia.przegladanie = True Then

                    Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                    ' The document-number range comes from the two integer boxes, and the user ID
                    ' goes to the query as well.
                    Fk_wydruk_dekretow_z_dziennikaTableAdapter.Fill(Me.DataSetDzienniki.fk_wydruk_dekretow_z_dziennika, _
                                                                    id_okres_bilansowy, CInt(myComboBoxMiesiac.SelectedValue), CInt(myComboBoxDziennik.SelectedValue), MyIntegerBoxNumer_dokumentu_od.myValue, MyIntegerBoxNumer_dokumentu_do.myValue, Stan.oBazaDanych.UserID)

                    ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ' Parametry dla raportu
                    ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    Dim rp1 As New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                    Dim rp2 As New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)

                    Dim rp3 As New ReportParameter("id_dziennik", Trim(myComboBoxDziennik.SelectedValue.ToString), False)

                    ' Str adds a leading space to non-negative numbers, so Trim is needed; for
                    ' example, Str(15) gives " 15", which becomes "15".
                    Dim rp4 As New ReportParameter("numer_dokumentu_od", Trim(Str(MyIntegerBoxNumer_dokumentu_od.myValue)), False)
                    Dim rp5 As New ReportParameter("numer_dokumentu_do", Trim(Str(MyIntegerBoxNumer_dokumentu_do.myValue)), False)

                    ' This expects at least one header row; if the table is empty, Rows(0) throws
                    ' and control goes to the Catch below.
                    Dim rp6 As New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                    Dim rp7 As New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)

                    ' The combo texts give the display names for the printout, while rp2 and rp3
                    ' carry the ids.
                    Dim rp8 As New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                    Dim rp9 As New ReportParameter("dziennik", Trim(myComboBoxDziennik.Text), False)

                    Dim rp10 As New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)


                    ' All ten parameters are set in one call before RefreshReport renders the
                    ' report.
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp1, rp2, rp3, rp4, rp5, rp6, rp7, rp8, rp9, rp10})
                    ReportViewer1.RefreshReport()

                    Funkcje.Message_Clear()

                Else

                    Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania obrotów w dzienniku.")

                End If

            Else

                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")

            End If

        Catch ex1 As Exception

            ' This clears the "please wait" status set before the fill, so it does not stay behind
            ' the error box.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex1)

        End Try


    End Sub
End Class
