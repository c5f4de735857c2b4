''' <summary>
''' Builds a report for one period and shows four values from its result. The constructor stores the
''' two period ids and points Funkcje.SQL and every table adapter at the shared connection in
''' Stan.oBazaDanych. Load reads permissions and fills the lookup tables, then selects the period in
''' myComboBoxMiesiac. Oblicz fills the report dataset, passes three parameters to ReportViewer1 and
''' copies four values from the first result row into the decimal boxes. Drillthrough and clicks on
''' those boxes open FormSprawozdaniaDefinicja as a modal dialog, and its Oblicz event runs Oblicz
''' again. The uprawnienia read in Laduj_dane is used by Oblicz and by every dialog, so Load has to
''' run first.
''' </summary>
Public Class FormWydrukSprawozdaniePit5
    ''' <summary>
    ''' Key sent with the user ID to fk_uprawnienia_do_formularza to look up this form's
    ''' permissions.
    ''' </summary>
    Private sygnatura As String = "SPRAWOZDANIA_PIT5"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Declared without As, so it is typed Object; every FormSprawozdaniaDefinicja opened here
    ''' receives it.
    ''' </summary>
    Private symbol = "PIT5_2009"

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' All adapters share one connection object, and it must be set before Load triggers any
        ' Fill.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_funkcja_pit5_2009TableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only this adapter gets Stan.nCommandTimeout; the other adapters keep their default
        ' timeout.
        Fk_sprawozdania_funkcja_pit5_2009TableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' Set after Laduj_dane so the lists are already filled when the period from the
        ' constructor is chosen.
        myComboBoxMiesiac.SelectedValue = id_okres
    End Sub

    Private Sub Laduj_dane()
        Try
            ' Message_Connecting and Message_Clear bracket the loads. On any failure the catch
            ' disables myButtonPrzygotuj, so Oblicz cannot be started, and shows a not-connected
            ' message instead.
            Funkcje.Message_Connecting()

            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Only the periods belonging to the id_okres_bilansowy given to the constructor are
            ' loaded.
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)

            Funkcje.Message_Clear()

        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Oblicz()
    End Sub

    Private Sub Oblicz()
        Try
            ' Without przegladanie nothing is cleared or filled, and only a message is shown.
            If uprawnienia.przegladanie = True Then
                ReportViewer1.Clear()

                Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                'Uzupełnienie danych o możliwe wartości
                Try
                    ' Inner Try: a failed fill shows an error but execution continues, so the
                    ' report is refreshed with whatever rows the table still holds.
                    Me.Fk_sprawozdania_funkcja_pit5_2009TableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009, id_okres_bilansowy, myComboBoxMiesiac.SelectedValue)
                Catch ex As Exception
                    Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
                End Try

                'Do raportu należy przekazać dodatkowe informacje na temat konfiguracji zalogowanego użytkownika aby odpowiednio sformatować dane pokazywane 
                'i umożliwić drill-down tylko w dozwolona konfigurację
                'Dla tego specyficznego formularza przekazywane są tylko parametry z identyfikatorem okresu
                Dim Parameter(2) As Microsoft.Reporting.WinForms.ReportParameter
                ' With an upper bound of 2, the array has three slots, 0 to 2. All three are
                ' filled and then sent together by SetParameters.
                Parameter(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' If nothing is selected, SelectedValue.ToString throws, and the outer catch
                ' clears the status and reports the error.
                Parameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                Parameter(2) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)  'dozwolona konfiguracja dla tego formularza jest zawsze '1'

                Me.ReportViewer1.LocalReport.SetParameters(Parameter)
                Me.ReportViewer1.RefreshReport()

                Stan.oMdiForm.WyswietlKomunikat("", 0)

                Try
                    Dim xrecwynikowy As DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009Row
                    ' Only the first row is read. If the fill returned no rows, Rows(0) throws,
                    ' and so does a typed column accessor on a DBNull value; either way the catch
                    ' sets all four boxes to 0.
                    xrecwynikowy = CType(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009.Rows(0), DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009Row)
                    Me.MyDecimalBox_Stawka1.myValue = xrecwynikowy.stawka1
                    Me.MyDecimalBox_Stawka2.myValue = xrecwynikowy.stawka2
                    Me.MyDecimalBox_Prog.myValue = xrecwynikowy.prog
                    Me.MyDecimalBox_Ulga.myValue = xrecwynikowy.ulga
                Catch ex As Exception
                    Me.MyDecimalBox_Stawka1.myValue = 0
                    Me.MyDecimalBox_Stawka2.myValue = 0
                    Me.MyDecimalBox_Prog.myValue = 0
                    Me.MyDecimalBox_Ulga.myValue = 0
                End Try

                ' Shown after each pass with permission, including the zero fallback; the branch
                ' without permission leaves their visibility unchanged.
                Me.Label_Stawka1.Visible = True
                Me.Label_Stawka2.Visible = True
                Me.Label_Prog.Visible = True
                Me.Label_Ulga.Visible = True
                Me.MyDecimalBox_Stawka1.Visible = True
                Me.MyDecimalBox_Stawka2.Visible = True
                Me.MyDecimalBox_Prog.Visible = True
                Me.MyDecimalBox_Ulga.Visible = True
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Clears the wait message set earlier, which would otherwise stay in the MDI status.
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the definition dialog keyed by the drill-through report path, passing the stored
    ''' id_okres rather than the combo's current value. Subscribing to its Oblicz event makes
    ''' changes in the dialog rerun the report.
    ''' </summary>
    Private Sub ReportViewer1_Drillthrough(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        'Anuluj normalną realizację
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, e.ReportPath, Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        oForm.Dispose()

        ' Set only after the dialog closes, so the viewer does not carry out its own drill-through
        ' navigation.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Adapts the dialog's event signature to the parameterless Oblicz.
    ''' </summary>
    Private Sub ObliczHandler(ByVal sender As Object, ByVal e As EventArgs)
        Oblicz()
    End Sub

    ''' <summary>
    ''' The four click handlers differ only in the key string, which matches the name of the result
    ''' column shown in that box.
    ''' </summary>
    Private Sub MyDecimalBox_Stawka1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyDecimalBox_Stawka1.MouseClick
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, "stawka1", Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        oForm.Dispose()
    End Sub

    Private Sub MyDecimalBox_Stawka2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyDecimalBox_Stawka2.MouseClick
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, "stawka2", Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        oForm.Dispose()
    End Sub

    Private Sub MyDecimalBox_Prog_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyDecimalBox_Prog.MouseClick
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, "prog", Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        oForm.Dispose()
    End Sub

    ''' <summary>
    ''' Dispose is called explicitly because a form shown with ShowDialog is not disposed when it
    ''' closes.
    ''' </summary>
    Private Sub MyDecimalBox_Ulga_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyDecimalBox_Ulga.MouseClick
        Dim oForm As New FormSprawozdaniaDefinicja(id_okres_bilansowy, id_okres, symbol, "ulga", Me.Text, uprawnienia.edycja, FormSprawozdaniaDefinicja.TypyDanych.Definicje, "")
        AddHandler oForm.Oblicz, AddressOf ObliczHandler
        oForm.ShowDialog()
        oForm.Dispose()
    End Sub
End Class
