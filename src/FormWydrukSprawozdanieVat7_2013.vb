' Builds a VAT-7 report for one month of a balance period and shows it in a report viewer. The
' constructor stores the period ids and points every table adapter at the shared database
' connection. On load, Laduj_dane reads the user's permissions and fills the period, month and
' company tables, then the stored month is preselected. The prepare button and the definition
' dialog's Oblicz event both run Oblicz. Oblicz fills the report table for the selected month,
' sets three report parameters and refreshes the viewer. Laduj_dane must run first, because Oblicz
' and the drillthrough rely on the permissions it reads.
Imports WinForms = System.Windows.Forms
Imports SigmaReports

Public Class FormWydrukSprawozdanieVat7_2013

    ''' <summary>
    ''' Form signature used to look up the current user's permissions for this screen.
    ''' </summary>
    Dim sygnatura As String = "SPRAWOZDANIA_VAT7"
    Dim uprawnienia As Funkcje.Uprawnienia

    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0

    ''' <summary>
    ''' Report symbol passed to the definition dialog when a report item is drilled into.
    ''' </summary>
    Dim symbol = "VAT7_2013"

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, _
                   ByVal par_id_okres As Integer)

        ' Wywołanie wymagane przez Projektanta.
        InitializeComponent()

        ' Dodaj wszelkie instrukcje inicjowania po wywołaniu funkcji InitializeComponent().
        ' Dzięki temu poprawnie działa przycisk kliknięcia dwukrotnego w wierszu do jego definicji
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' id_okres only sets the initial month and is passed to the definition dialog; the report
        ' itself uses the month currently chosen in the combo box.
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' All adapters share one connection object, so the whole form reads through the same
        ' database session.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Me.Fk_sprawozdania_funkcja_vat7_2013TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' Set after Laduj_dane so that the month table is already filled when the value is
        ' selected.
        Me.myComboBoxMiesiac.SelectedValue = id_okres
    End Sub

#Region "Laduj_dane"
    Private Sub Laduj_dane()

        Try
            Funkcje.Message_Connecting()

            'uprawnienia
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' On any load failure the prepare button is disabled, so no report can be built from
            ' unfilled tables.
            Me.myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try

    End Sub
#End Region

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub

#Region "Oblicz"
    Private Sub Oblicz()
        Try
            ' Only users with the viewing right get a report; others just see a message.
            If uprawnienia.przegladanie Then

                Me.ReportViewer1.Clear()
                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                ' A failed fill shows its own error and does not stop the steps below, so the
                ' viewer still refreshes with whatever rows the table holds.
                Try
                    Me.Fk_sprawozdania_funkcja_vat7_2013TableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2013, id_okres_bilansowy, CType(Me.myComboBoxMiesiac.SelectedValue, Integer))
                Catch ex As Exception
                    'Wystapił problem z wykonaniem obliczeń
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try

                Dim rp1 As New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                Dim rp2 As New Microsoft.Reporting.WinForms.ReportParameter("id_okres", Me.myComboBoxMiesiac.SelectedValue.ToString, False)
                ' dozwolona_konfiguracja is always sent as "1" from this form.
                Dim rp3 As New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)
                Dim parameters As Microsoft.Reporting.WinForms.ReportParameter() = New Microsoft.Reporting.WinForms.ReportParameter() {rp1, rp2, rp3}

                Me.ReportViewer1.LocalReport.SetParameters(parameters)

                Me.ReportViewer1.RefreshReport()

                Stan.oMdiForm.WyswietlKomunikat("", 0)

            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Clears the waiting message so it does not stay visible after an error.
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")
        End Try
    End Sub
#End Region

#Region "Przejscie do definicji na podstawie identyfikatora raportu."
    Private Sub ReportViewer1_Drillthrough(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough

        ' Passes the clicked item's report path and the user's edit right; the dialog is modal and
        ' is disposed once it closes.
        Dim fm_def As FormSprawozdaniaDefinicja = New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, CStr(symbol), e.ReportPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler fm_def.Oblicz, AddressOf ObliczHandler
        fm_def.ShowDialog()
        fm_def.Dispose()

        ' Cancelling stops the viewer from opening the drillthrough target itself, because the
        ' definition dialog is shown instead.
        e.Cancel = True

    End Sub
#End Region

#Region "Uruchomienie obliczen z formatki definicji"
    ''' <summary>
    ''' Runs when the definition dialog raises Oblicz, so the report is rebuilt without leaving that
    ''' dialog.
    ''' </summary>
    Private Sub ObliczHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Oblicz()
    End Sub
#End Region

End Class
