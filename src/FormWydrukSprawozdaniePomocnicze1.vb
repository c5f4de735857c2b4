''' <summary>
''' The form builds a supplementary report for the balance period and month given to its
''' constructor, filtered by the month in myComboBoxMiesiac and the value in MyComboBoxPlacowka. The
''' constructor binds every table adapter to the shared database connection. Load then fetches
''' permissions, period lists, print headers and the list behind MyComboBoxPlacowka, and preselects
''' the month. The prepare button runs Oblicz, which fills the report data, passes six parameters
''' and refreshes the viewer. A report-row drillthrough or MyButtonWykazPlacowek opens
''' FormSprawozdaniaDefinicja as a dialog whose Oblicz event re-runs the report here; after the
''' MyButtonWykazPlacowek dialog closes, only the MyComboBoxPlacowka list is reloaded.
''' </summary>
Public Class FormWydrukSprawozdaniePomocnicze1
    ''' <summary>
    ''' Sent with the user ID in Laduj_dane to fetch this form's permissions; uprawnienia stays
    ''' unset until that call succeeds.
    ''' </summary>
    Dim sygnatura As String = "SPRAWOZDANIA_POMOCNICZE1"
    Dim uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Fixed for the form's life; the report uses the selected month, while the dialogs always
    ''' receive this constructor month.
    ''' </summary>
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim symbol = "SPR_POMOC1"
   
    ''' <summary>
    ''' Wszystkie loads permissions, periods, headers and the MyComboBoxPlacowka list; Dzialalnosci
    ''' reloads only that list.
    ''' </summary>
    Public Enum OpcjeLadowaniaDanych
        Wszystkie = 0
        Dzialalnosci = 1
    End Enum

    Public Sub New(par_id_okres_bilansowy As Integer, par_id_okres As Integer)
        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()
        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)
        ' Dodaj wszelkie inicjatory po wywołaniu InitializeComponent().
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        'połączenie z bazą danych
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        ' Each adapter needs its connection before any Fill in Laduj_dane, which is why this is
        ' done in the constructor.
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        'ustalenie TimeOut dla komend
        Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1TableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub
    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Data is loaded first because the combo boxes can only select values present in their
        ' filled tables.
        Laduj_dane(OpcjeLadowaniaDanych.Wszystkie)
        'ustawienie miesiaca na poprzedni miesiac, ktory zostal przekazany w konstruktorze
        Me.myComboBoxMiesiac.SelectedValue = id_okres
        ' The empty string becomes the filter value passed to the report fill and the placowka
        ' parameter until the user picks another.
        Me.MyComboBoxPlacowka.SelectedValue = ""
    End Sub
    Private Sub Laduj_dane(opcja As Integer)
        Try
            Funkcje.Message_Connecting()
            If opcja = OpcjeLadowaniaDanych.Wszystkie Then
                uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
                Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(DataSetWspolne.fk_wspolne_okresy_bilansowe)
                Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
                Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            End If
            ' With Wszystkie both blocks run; with Dzialalnosci only this one, leaving permissions
            ' and headers as loaded before.
            If opcja = OpcjeLadowaniaDanych.Wszystkie Or opcja = OpcjeLadowaniaDanych.Dzialalnosci Then
                Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiTableAdapter.Fill(DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki)
            End If
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' In the shown code only this line touches the button, so after a failed load it stays
            ' disabled for the rest of the form's life.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try
    End Sub
    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        'wykonanie obliczeń drillthrough
        Call Oblicz()

    End Sub
    Private Sub Oblicz()

        Try
            'Wykonanie obliczeń (w tej metodzie proszę umieścić zasadnicze kody)
            If uprawnienia.przegladanie Then

                '1. przetwarzanie
                ReportViewer1.Clear()
                ' The outer catch clears this message, so it does not linger when preparation
                ' fails.
                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)
                '----------------------------
                Try
                    'odczytanie danych raportu
                    Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1TableAdapter.Fill(DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1,
                                                                                   id_okres_bilansowy, myComboBoxMiesiac.SelectedValue, MyComboBoxPlacowka.SelectedValue)
                Catch ex As Exception
                    ' A failed fill is reported here, but execution continues: parameters are
                    ' still set and the viewer refreshed with whatever the table holds.
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try

                '----------------------------
                Dim ReportParameter(5) As Microsoft.Reporting.WinForms.ReportParameter
                ReportParameter(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                ReportParameter(2) = New Microsoft.Reporting.WinForms.ReportParameter("placowka", MyComboBoxPlacowka.SelectedValue.ToString, False)
                ' Reads the first header row; if the header table is empty, Rows(0) throws and the
                ' outer catch reports the error.
                ReportParameter(3) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString(), False)
                ReportParameter(4) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString(), False)
                ReportParameter(5) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)
                Me.ReportViewer1.LocalReport.SetParameters(ReportParameter)

                '2. zakończenie
                Me.ReportViewer1.RefreshReport()
                Stan.oMdiForm.WyswietlKomunikat("", 0)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub
    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' Kliknięcie wiersza raportu

        ' zapamiętanie ścieżki raportu
        Dim drillthroughPath As String = e.ReportPath

        ' otwarcie formularza definicji
        Dim Form As FormSprawozdaniaDefinicja
        ' The clicked report's path is passed as the definition to edit, together with the edit
        ' permission and the Definicje data type.
        Form = New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, drillthroughPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        ' While the modal dialog is open, its Oblicz event re-runs the report here so changes show
        ' immediately.
        AddHandler Form.Oblicz, AddressOf ObliczHandler   'rejestracja klasy obsługującej zdarzenie Oblicz
        Form.ShowDialog()
        ' Detached before disposal so the closed dialog no longer calls back into this form.
        RemoveHandler Form.Oblicz, AddressOf ObliczHandler
        ' The viewer's own drillthrough is cancelled below, so the report stays as it was.
        Form.Dispose()

        ' Cancel the URL jump (the drillthrough report will show in the viewer).
        e.Cancel = True
    End Sub
    Private Sub ObliczHandler(sender As Object, e As System.EventArgs)
        Oblicz()
    End Sub
    Private Sub MyButtonWykazPlacowek_Click(sender As Object, e As EventArgs) Handles MyButtonWykazPlacowek.Click

        Dim NaglowekWydruku As String = "Wprowadź wykaz działalności"
        Dim Form As FormSprawozdaniaDefinicja
        ' Same dialog as the drillthrough, but with the fixed path "dzialalnosc", the Placowki
        ' data type and a heading.
        Form = New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, "dzialalnosc", Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Placowki, NaglowekWydruku)
        AddHandler Form.Oblicz, AddressOf ObliczHandler   'rejestracja klasy obsługującej zdarzenie Oblicz
        Form.ShowDialog()
        RemoveHandler Form.Oblicz, AddressOf ObliczHandler
        Form.Dispose()

        ' Reloads only the list behind MyComboBoxPlacowka so entries edited in the dialog appear
        ' there.
        Laduj_dane(OpcjeLadowaniaDanych.Dzialalnosci)
    End Sub
End Class
