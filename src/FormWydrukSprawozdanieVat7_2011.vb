''' <summary>
''' Windows form that prepares the VAT-7 statement report for a chosen month of one balance period.
''' The constructor stores the period and month and gives every data adapter the shared database
''' connection. Load fills the period, month and company tables, reads the user's rights for this
''' form's signature, then preselects the month. The prepare button and the definition dialog's
''' Oblicz event both run Oblicz, which fills the report data and passes parameters to the local
''' report.
''' </summary>
Public Class FormWydrukSprawozdanieVat7_2011

#Region "Zmienne"
    Private sygnatura As String = "SPRAWOZDANIA_VAT7"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private symbol As Object = "VAT7_2011"
#End Region
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        ' Ta wywołanie jest wymagane przez projektanta formularzy systemu Windows.
        InitializeComponent()

        ' Dodaj dowolne inicjalizacje po wywołaniu procedury InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' The month stored here only seeds the combo box; Oblicz reads the combo box, but
        ' drill-through still passes this constructor value.
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Connections must be set here because Laduj_dane fills these adapters during Load.
        VelveZo.Funkcje.SQL.Connection = VelveZo.Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = VelveZo.Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = VelveZo.Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_dane_firmyTableAdapter.Connection = VelveZo.Stan.oBazaDanych.ConnectionObject()
        Fk_sprawozdania_funkcja_vat7_2011TableAdapter.Connection = VelveZo.Stan.oBazaDanych.ConnectionObject()
    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()

        ' Set after loading so the month list already holds this balance period's rows.
        myComboBoxMiesiac.SelectedValue = id_okres
    End Sub

#Region "Ładowanie, Od_Zamykanie"
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' If this call throws, uprawnienia stays unset and the catch disables the prepare
            ' button, so Oblicz cannot read missing rights.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(VelveZo.Stan.oBazaDanych.UserID, sygnatura)))

            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_dane_firmyTableAdapter.Fill(DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()
        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try
    End Sub
#End Region

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub

    Private Sub Oblicz()
        Try
            ' Only the viewing right is checked; the edit right matters only in drill-through.
            If uprawnienia.przegladanie = True Then
                ReportViewer1.Clear()
                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)
                Try
                    ' A fill failure is reported here, but the report is still refreshed with
                    ' whatever the dataset holds.
                    Me.Fk_sprawozdania_funkcja_vat7_2011TableAdapter.Fill(DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2011, id_okres_bilansowy, CInt(myComboBoxMiesiac.SelectedValue))
                Catch ex As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try

                'Przekazanie parametrów do raportu rdlc
                Dim rpt() As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter(2) {}
                rpt(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                rpt(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                rpt(2) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)
                ReportViewer1.LocalReport.SetParameters(rpt)
                ReportViewer1.RefreshReport()
                Stan.oMdiForm.WyswietlKomunikat("", 0)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")
        End Try
    End Sub

#Region "Drillthrougs"
    Private Sub ReportViewer1_Drillthrough(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        ' The dialog gets the edit right, the clicked report path and this form's caption.
        Using frm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, CStr(symbol), e.ReportPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
            ' The dialog can ask this form to recalculate, so edited definitions show in the
            ' report at once.
            AddHandler frm.Oblicz, AddressOf ObliczHandler
            frm.ShowDialog()
        End Using
        ' Cancelling keeps the viewer on the main report after the dialog closes.
        e.Cancel = True
    End Sub

    Private Sub ObliczHandler(sender As Object, e As EventArgs)
        Oblicz()
    End Sub
#End Region


End Class
