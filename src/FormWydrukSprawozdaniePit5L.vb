' Builds and shows a PIT-5L local report for one balance period and month. The constructor stores
' both ids and points the shared SQL helper and the form's table adapters at one database
' connection. On Load, the user's permissions and the period and company lookup tables are loaded,
' and then the month is preselected. Oblicz runs when the user clicks the prepare button or when a
' drill-through definition dialog raises Oblicz. It refills the report data, sets three report
' parameters and refreshes the viewer.
Imports Microsoft.Reporting.WinForms
''' <summary>Deklaracja PIT-5L (2009)</summary>
''' <remarks> 201507 </remarks>
Public Class FormWydrukSprawozdaniePit5L

    ''' <summary>
    ''' Sent with the current user id to fetch this form's permissions.
    ''' </summary>
    Private sygnatura As String = "SPRAWOZDANIA_PIT5L"
    Private uprawnienia_formularza As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
#Region " Property "
    Private symbol As Object = "PIT5L_2009"
#End Region
#Region " Konstruktor "
    ''' <summary>Konstruktor klasy z parametrami</summary>
    ''' <param name="par_id_okres_bilansowy"></param>
    ''' <param name="par_id_okres"></param>
    ''' <remarks>201507</remarks>
    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        Fk_sprawozdania_funkcja_pit5l_2009TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        ' Only the report function adapter gets the application-wide command timeout; the lookup
        ' adapters keep their own.
        Fk_sprawozdania_funkcja_pit5l_2009TableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub
#End Region
#Region " Laduj dane "

    ''' <summary>Laduje dane do kontrolek okna oraz ustawia stan niektorych</summary>
    ''' <remarks>201507</remarks>
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' Permissions are read before the lookup fills, so Oblicz can check przegladanie and
            ' the drill-through can pass edycja.
            uprawnienia_formularza = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Any failure while loading disables the prepare button, so no report is computed from
            ' missing lookups or permissions.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try
    End Sub
#End Region

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles Me.Load

        Laduj_dane()

        ' Runs after Laduj_dane so that the month list has been filled when the requested period
        ' id is selected.
        myComboBoxMiesiac.SelectedValue = id_okres

    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click

        Oblicz()

    End Sub
    ''' <summary>Oblicza raport i przygotowuje parametry dla raportu</summary>
    ''' <remark>201501</remark>
    Private Sub Oblicz()

        Try
            If uprawnienia_formularza.przegladanie = True Then
                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                Try
                    ' Because of the inner Try, a failed fill only shows an error and execution
                    ' carries on, so the report is still refreshed with whatever the table holds.
                    Fk_sprawozdania_funkcja_pit5l_2009TableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_pit5l_2009, id_okres_bilansowy, CInt(myComboBoxMiesiac.SelectedValue))
                Catch exSQL As Exception
                    Funkcje.MessageBox_Error("Wystąpił problem z wykonaniem obliczeń !", exSQL)
                End Try


                ' Bound 2 gives three elements, indices 0 to 2.
                Dim parameters(2) As ReportParameter

                parameters(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' Takes the month from the combo, not the id_okres field, so the user can choose a
                ' different month than the one passed in.
                parameters(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parameters(2) = New ReportParameter("dozwolona_konfiguracja", "1", False)
                ReportViewer1.LocalReport.SetParameters(parameters)

                ReportViewer1.RefreshReport()

                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub
    Private Sub ReportViewer1_Drillthrough(sender As Object, e As DrillthroughEventArgs) Handles ReportViewer1.Drillthrough

        ' The dialog gets the id_okres passed to the constructor rather than the current combo
        ' month, and gets edit rights from the decoded permissions.
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, CStr(symbol), e.ReportPath, Me.Text, uprawnienia_formularza.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")

        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        ' Detached only after the modal dialog closes, while the dialog can still raise Oblicz;
        ' setting Cancel stops the viewer's own drill-through navigation.
        RemoveHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.Dispose()
        e.Cancel = True


    End Sub
    ''' <summary>
    ''' Recomputes the whole report whenever the definition dialog signals a change.
    ''' </summary>
    Private Sub ObliczHandler(ByVal sender As Object, ByVal e As EventArgs)

        Oblicz()

    End Sub
End Class
