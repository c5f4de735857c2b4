''' <summary>
''' Builds a results-of-operations report for one business group and shows it in ReportViewer1. The
''' constructor stores the accounting period, month and group, picks the permission signature for
''' that group and points every table adapter at the shared database connection. Load then fills the
''' permissions, period lists, print headers and the list of units for the group. "Prepare" or a
''' definition dialog's Oblicz event runs Oblicz, which fills the report data for the selected month
''' and unit and passes seven parameters to the local report. Drillthrough clicks and the unit-list
''' button open FormSprawozdaniaDefinicja modally rather than navigating the report.
''' </summary>
Public Class FormWydrukSprawozdanieWynikiDzialalnosci
    Private sygnatura As String
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0

    Private id_okres As Integer = 0
    ''' <summary>
    ''' Passed unchanged to every FormSprawozdaniaDefinicja opened from this form.
    ''' </summary>
    Private symbol As Object = "SPR_WYNIKI_DZIALNOSC"

    Private grupa As String

    ''' <summary>
    ''' Wszystkie reloads everything; Dzialalnosci reloads only the unit list after it has been
    ''' edited.
    ''' </summary>
    Public Enum OpcjeLadowaniaDanych
        Wszystkie = 0
        Dzialalnosci = 1
    End Enum

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_grupa As String)

        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Dodaj dowolny kod inicjujący po wywołaniu InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        grupa = par_grupa

        ' Maps the group code to the permission signature; a code other than these four leaves
        ' sygnatura as Nothing when permissions are looked up.
        If grupa = "DETAL" Then
            sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_DETAL"
        ElseIf grupa = "DZIERZ" Then
            sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_DZIERZAWY"
        ElseIf grupa = "PROD" Then
            sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_PRODUKCJA"
        ElseIf grupa = "HURT" Then
            sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_HURT"
        End If

        'ustawienie połączenia ze źródłem danych

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_wyniki_dzialalnosciTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_wyniki_dzialalnosciTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads data before selecting the month, so the month combo already holds the period rows
        ' when its SelectedValue is set.
        Laduj_dane(OpcjeLadowaniaDanych.Wszystkie)

        myComboBoxMiesiac.SelectedValue = id_okres

        If grupa = "DETAL" Then
            Text = "Wyniki detalu"
        ElseIf grupa = "DZIERZ" Then
            Text = "Wyniki dzierżaw"
        ElseIf grupa = "PROD" Then
            Text = "Wyniki produkcji"
        ElseIf grupa = "HURT" Then
            Text = "Wyniki hurtu"
        End If

    End Sub

    Private Sub Laduj_dane(ByVal opcja As Integer)
        Try
            Funkcje.Message_Connecting()

            If opcja = OpcjeLadowaniaDanych.Wszystkie Then
                ' Permissions are read only on a full load, so Oblicz and the dialogs rely on Load
                ' having run this branch first.
                uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

                Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
                Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
                Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
                Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy)
            End If

            ' The unit list depends on grupa and is reloaded for both options, e.g. after
            ' MyButtonWykazPlacowek closes its dialog.
            If opcja = OpcjeLadowaniaDanych.Wszystkie Or opcja = OpcjeLadowaniaDanych.Dzialalnosci Then
                Fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki, grupa)
            End If

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' Any failure while loading stops the user from preparing the report with partly
            ' filled tables.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub

    Private Sub Oblicz()
        Try
            'Sprawdzenie uprawnień
            If uprawnienia.przegladanie Then

                If MyComboBoxPlacowka.SelectedValue IsNot Nothing Then

                    ' Clears the previous output before refilling so an old report is not left
                    ' visible while the new one is prepared.
                    ReportViewer1.Clear()
                    Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                    ' A failed fill is reported here, but execution continues and the report is
                    ' still refreshed with whatever rows the table holds.
                    Try
                        Fk_sprawozdania_funkcja_wyniki_dzialalnosciTableAdapter.Fill(DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci, id_okres_bilansowy, myComboBoxMiesiac.SelectedValue, grupa, MyComboBoxPlacowka.SelectedValue)
                    Catch ex As Exception
                        Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                    End Try


                    'ustalenie parametrów przekazanych do raportu
                    Dim parameters(6) As Microsoft.Reporting.WinForms.ReportParameter
                    parameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                    parameters(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                    parameters(2) = New Microsoft.Reporting.WinForms.ReportParameter("grupa", grupa, False)
                    parameters(3) = New Microsoft.Reporting.WinForms.ReportParameter("placowka", MyComboBoxPlacowka.SelectedValue.ToString, False)
                    ' Headers come from the first row only; an empty header table throws here and
                    ' lands in the outer Catch, which clears the status message.
                    parameters(4) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                    parameters(5) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                    parameters(6) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)

                    ReportViewer1.LocalReport.SetParameters(parameters)


                    ReportViewer1.RefreshReport()
                    Stan.oMdiForm.WyswietlKomunikat("", 0)

                Else
                    Funkcje.MessageBox_Komunikat("Nie została wybrana działalność.")
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Drillthrough never opens a subreport: every click is cancelled at the end and may open the
    ''' definition editor instead.
    ''' </summary>
    Private Sub ReportViewer1_Drillthrough(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough

        ' Like with character classes skips paths such as "p1_C5_x" or "p2_C7_x". Paths like
        ' "p1_C3_x" or "p2_C3M_x" still open the editor.
        If Not (e.ReportPath Like "p[12]_C[57]_*") Then

            Dim sComment As String = ""
            ' For "p1_C3M_..." or "p2_C3M_..." paths the editor gets a hint about entering the
            ' sales value needed for the turnover calculation.
            If e.ReportPath Like "p[12]_C3M_*" Then
                sComment = "Wprowadź definicje wartości sprzedaży potrzebnej do wyliczenia rotacji"
            End If

            Dim oForm As New FormSprawozdaniaDefinicja(Me.id_okres_bilansowy, Me.id_okres, Me.symbol, e.ReportPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, sComment)
            ' When the dialog raises Oblicz, the report is rebuilt while the dialog is still open.
            AddHandler oForm.Oblicz, AddressOf ObliczHandler

            'wyswietla sie modalnie na pozycji uzytkownika
            oForm.ShowDialog()
            oForm.Dispose()
        End If

        ' Set on every path, so the viewer always stays on the main report.
        e.Cancel = True
    End Sub

    Private Sub ObliczHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Oblicz()
    End Sub

    Private Sub MyButtonWykazPlacowek_Click(sender As Object, e As EventArgs) Handles MyButtonWykazPlacowek.Click
        Dim sComment As String = "Wprowadź wykaz działalności"

        ' The definition key is built from the group, e.g. "HURT" gives "dzialalnosc_HURT", and
        ' the dialog is opened in Placowki mode.
        Dim oForm As New FormSprawozdaniaDefinicja(Me.id_okres_bilansowy, Me.id_okres, Me.symbol, "dzialalnosc_" & grupa, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Placowki, sComment)
        AddHandler oForm.Oblicz, AddressOf ObliczHandler

        'wyswietla sie modalnie na pozycji uzytkownika
        oForm.ShowDialog()
        oForm.Dispose()
        ' Runs after the modal dialog closes, so the unit combo reflects any units added or
        ' removed there.
        Laduj_dane(OpcjeLadowaniaDanych.Dzialalnosci)
    End Sub

    Private Sub LabelDzialalnosci_Click(sender As Object, e As EventArgs) Handles LabelDzialalnosci.Click

    End Sub

    Private Sub MyComboBoxPlacowka_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MyComboBoxPlacowka.SelectedIndexChanged

    End Sub
End Class
