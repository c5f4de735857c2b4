''' <summary>
''' Windows form that prepares a balance-sheet report for one balance period and a month picked in a
''' combo box. The constructor stores the period ids and points the table adapters and the shared
''' SQL helper at the shared database connection. On load, it decodes the user's permissions for
''' this form's signature, fills the period, month and print-header tables, then preselects the
''' month passed in. Oblicz fills the report data for the chosen month and passes five parameters to
''' the local report. It runs from the prepare button and from the Oblicz event of the definitions
''' dialog that a drillthrough opens.
''' </summary>
Public Class FormWydrukSprawozdanieBilans

    Private sygnatura As String = "SPRAWOZDANIA_BILANS"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private symbol = "BILANS"

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, par_id_okres As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' The balance period stays fixed for the form's lifetime, while id_okres is only the
        ' initially selected month.
        Me.id_okres_bilansowy = par_id_okres_bilansowy
        Me.id_okres = par_id_okres

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Me.Fk_sprawozdania_bilansTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the configurable command timeout, since its Fill runs the
        ' report computation.
        Me.Fk_sprawozdania_bilansTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub


    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles Me.Load
        Laduj_dane()

        ' This comes after Laduj_dane, which fills the month table for this balance period, so the
        ' selection is set once the months exist.
        Me.myComboBoxMiesiac.SelectedValue = Me.id_okres

    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' If this or any fill below throws, the catch disables the prepare button and
            ' uprawnienia is left unassigned.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, Me.sygnatura))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)

            Funkcje.Message_Clear()

        Catch ex As Exception
            Me.myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub

    Private Sub Oblicz()
        Try
            If Me.uprawnienia.przegladanie Then
                Me.ReportViewer1.Clear()

                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                Try
                    ' A failed fill is reported but not rethrown, so the parameters are still set
                    ' and the viewer refreshed.
                    Me.Fk_sprawozdania_bilansTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_bilans, Me.id_okres_bilansowy, Me.myComboBoxMiesiac.SelectedValue)

                Catch ex As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !")
                End Try

                ' A bound of 4 gives five elements, indices 0 to 4, one per report parameter.
                Dim ReportParameter1(4) As Microsoft.Reporting.WinForms.ReportParameter
                ReportParameter1(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(Me.id_okres_bilansowy.ToString), False)
                ReportParameter1(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", Me.myComboBoxMiesiac.SelectedValue.ToString, False)
                ' Both header values come from the first header row; if that table is empty,
                ' Rows(0) throws and the outer catch reports the failure.
                ReportParameter1(2) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                ReportParameter1(3) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
                ReportParameter1(4) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)

                Me.ReportViewer1.LocalReport.SetParameters(ReportParameter1)
                Me.ReportViewer1.RefreshReport()

                Stan.oMdiForm.WyswietlKomunikat("", 0)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception

            ' Clears the waiting message shown before the fill, so it does not stay visible after
            ' an error.
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !")
        End Try
    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough

        ' The dialog receives the constructor's month rather than the combo selection, the
        ' drillthrough target path, this form's title and the edit permission.
        Dim Forma As New FormSprawozdaniaDefinicja(Me.id_okres_bilansowy, Me.id_okres, Me.symbol, e.ReportPath, Me.Text, Me.uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        ' The dialog can raise Oblicz to rebuild this report while it is still open.
        AddHandler Forma.Oblicz, AddressOf Me.ObliczHandler
        Forma.ShowDialog()
        Forma.Dispose()
        ' Cancelling stops the viewer from navigating to the drillthrough report itself; the
        ' dialog replaces that navigation.
        e.Cancel = True

    End Sub

    Private Sub ObliczHandler(ByVal Sender As Object, ByVal e As System.EventArgs)
        Me.Oblicz()
    End Sub

End Class
