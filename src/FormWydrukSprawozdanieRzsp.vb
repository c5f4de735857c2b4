' Builds and shows the RZSP report for one balance period and a month chosen in a combo box. The
' constructor stores the period ids and points every table adapter at the shared database
' connection. On load, the form reads the user's permissions and fills the period, month and
' print-header lookups. The prepare button, and any refresh from the definition form, run Oblicz,
' which fills the report data and then passes seven parameters to the local report.
Imports ProcentRolniczy
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukSprawozdanieRzsp


    Private sygnatura As String = "SPRAWOZDANIA_RZSP"
    Private uprawnienia As Funkcje.Uprawnienia

    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private symbol = "RZSP"

#Region "Procedury zdarzeniowe"
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        Me.InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' All adapters share one connection, but only the report adapter gets the command timeout
        ' from Stan.nCommandTimeout.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_rzspTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_rzspTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Laduj_dane()
        ' This runs after Laduj_dane, so the month list for id_okres_bilansowy is filled before
        ' the initial month is selected.
        myComboBoxMiesiac.SelectedValue = id_okres

    End Sub
#End Region

#Region "Definicje lokalne"

    Private Sub Laduj_dane()

        Try

            Call Funkcje.Message_Connecting()

            ' The permissions read here are later checked by Oblicz and passed on as the edit flag
            ' on drillthrough.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)

            Call Funkcje.Message_Clear()

        Catch ex As Exception

            ' If loading fails, the prepare button is disabled so Oblicz cannot run against tables
            ' that were never filled.
            myButtonPrzygotuj.Enabled = False
            Call Funkcje.Message_NotConnected()

        End Try

    End Sub

#End Region

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click

        Call Oblicz()

    End Sub

    Private Sub Oblicz()

        Try

            If uprawnienia.przegladanie = True Then

                ' The second period pair stays at -1 and goes unchanged to both the fill and the
                ' report parameters.
                Dim id_okres_bilansowy2 As Integer = -1
                Dim id_okres2 As Integer = -1

                Me.ReportViewer1.Clear()

                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                ' Uses the month currently selected in the combo box, not the id_okres passed to
                ' the constructor.
                Me.Fk_sprawozdania_rzspTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_rzsp, id_okres_bilansowy, myComboBoxMiesiac.SelectedValue, id_okres_bilansowy2, id_okres2)

                ' Dim parameter(6) gives seven elements, indexes 0 to 6, one for each report
                ' parameter below.
                Dim parameter(6) As ReportParameter
                parameter(0) = New ReportParameter("id_okres_bilansowy1", Trim(id_okres_bilansowy.ToString), False)
                parameter(1) = New ReportParameter("id_okres1", myComboBoxMiesiac.SelectedValue.ToString, False)
                parameter(2) = New ReportParameter("id_okres_bilansowy2", Trim(id_okres_bilansowy2.ToString), False)
                parameter(3) = New ReportParameter("id_okres2", Trim(id_okres2.ToString), False)
                ' Rows(0) needs at least one header row; if the table is empty, the exception ends
                ' in the error message below.
                parameter(4) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                parameter(5) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                parameter(6) = New ReportParameter("dozwolona_konfiguracja", "1", False)
                Me.ReportViewer1.LocalReport.SetParameters(parameter)

                Me.ReportViewer1.RefreshReport()

                Stan.oMdiForm.WyswietlKomunikat("", 0)

            Else

                Call Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")

            End If

        Catch ex As Exception

            ' Clears the progress message shown before the fill, so it is not left on screen after
            ' a failure.
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Call Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")

        End Try

    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As DrillthroughEventArgs) Handles ReportViewer1.Drillthrough

        ' Passes the constructor's id_okres, which may differ from the month now selected.
        Dim newForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, CStr(symbol), e.ReportPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler newForm.Oblicz, AddressOf Me.ObliczHandler
        newForm.ShowDialog()
        newForm.Dispose()
        ' Cancelling stops the viewer's own drillthrough navigation, so the report stays as it was
        ' after the modal form closes.
        e.Cancel = True

    End Sub

    ''' <summary>
    ''' Raised by the definition form, this reruns Oblicz, including its permission check and a
    ''' fresh fill.
    ''' </summary>
    Private Sub ObliczHandler(sender As Object, e As EventArgs)

        ' Odświeżenie danych

        Me.Oblicz()

    End Sub

End Class
