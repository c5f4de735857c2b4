' This form builds a report for one balance period in a ReportViewer. On load it reads the user's
' permissions, the balance periods, the months of the given period, the print headers and the list
' of units into typed datasets. Pressing the prepare button then fills the report table for the
' selected month and unit and passes six parameters to the local report. Laduj_dane must succeed
' before Oblicz, which reads the decoded permissions and the first header row. Both the
' drillthrough and the unit-list button open a modal definition dialog whose Oblicz event reruns
' the report.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Public Class FormWydrukSprawozdaniePomocnicze2
    Enum OpcjeLadowaniaDanych
        Wszystkie = 0
        Dzialalnosci = 1
    End Enum
    ''' <summary>
    ''' Key passed to the permission lookup in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "SPRAWOZDANIA_POMOCNICZE2"
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0

    ''' <summary>
    ''' Passed to every definition dialog opened from this form.
    ''' </summary>
    Dim symbol As Object = "SPR_POMOC2"

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Every adapter shares the one connection object from Stan.oBazaDanych. Only the main
        ' report adapter gets the configured command timeout.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
     End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Laduj_dane(OpcjeLadowaniaDanych.Wszystkie)
        ' Selects the month passed to the constructor. This works only after Laduj_dane has filled
        ' the month list for id_okres_bilansowy.
        myComboBoxMiesiac.SelectedValue = (id_okres)
        MyComboBoxPlacowka.SelectedValue = ("") 'wszystkie
    End Sub

    Private Sub Laduj_dane(ByVal opcja As Integer)
        'opcja = 0 ładowanie wszystko
        'opcja = 1 ładowanie tylko działalności
        Try
            Funkcje.Message_Connecting()
            ' Option 0 loads permissions and all lookup tables. Option 1 reloads only the unit
            ' list, after the unit dialog closes.
            If opcja = OpcjeLadowaniaDanych.Wszystkie Then
                uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
                Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
                Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
                Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            End If
            If opcja = OpcjeLadowaniaDanych.Wszystkie Or opcja = OpcjeLadowaniaDanych.Dzialalnosci Then
                Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki)
            End If
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' On any load failure the prepare button is disabled, so the report cannot be started
            ' from it with incomplete data.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub

    Private Sub Oblicz()
        Try
            ' Without the viewing permission, the report is not filled or shown.
            If uprawnienia.przegladanie Then
                Me.ReportViewer1.Clear()
                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)
                ' A failed fill only shows an error here. Execution then continues, so parameters
                ' are still set and the viewer still refreshes.
                Try
                    Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2, id_okres_bilansowy, myComboBoxMiesiac.SelectedValue, MyComboBoxPlacowka.SelectedValue)
                Catch ex As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try
                ' The upper bound 5 gives six elements, indexes 0 to 5, one per report parameter.
                Dim parametry As ReportParameter() = New ReportParameter(5) {}
                parametry(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                parametry(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parametry(2) = New ReportParameter("placowka", MyComboBoxPlacowka.SelectedValue.ToString, False)
                ' Both headers come from the first row. An empty header table throws here, and the
                ' outer Catch clears the status message and reports the error.
                parametry(3) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                parametry(4) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                parametry(5) = New ReportParameter("dozwolona_konfiguracja", "1", False)
                ReportViewer1.LocalReport.SetParameters(parametry)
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

    Private Sub ReportViewer1_Drillthrough(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' The dialog gets the report path of the clicked drillthrough and the edit permission. Its
        ' Oblicz event reruns this report while it is open.
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, e.ReportPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        oForm.Dispose()
        ' Cancelling stops the viewer from navigating to the drillthrough report itself, because
        ' the dialog has already handled the click.
        e.Cancel = True
    End Sub
    ''' <summary>
    ''' Runs the report again whenever an open definition dialog raises Oblicz.
    ''' </summary>
    Private Sub ObliczHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Oblicz()
    End Sub

    Private Sub MyButtonWykazPlacowek_Click(sender As Object, e As EventArgs) Handles MyButtonWykazPlacowek.Click
        Dim title As String = "Wprowadź wykaz działalności"
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, "dzialalnosc", Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Placowki, title)
        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        oForm.Dispose()
        ' Reloads the unit list after the dialog closes, so the unit combo box shows any changes
        ' made in it.
        Laduj_dane(OpcjeLadowaniaDanych.Dzialalnosci)
    End Sub
End Class
