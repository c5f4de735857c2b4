''' <summary>
''' Klasa obsługująca okno formularza sald i obrotów konta
''' </summary>
''' <remarks></remarks>
Public Class FormKontaObroty

    ''' <summary>
    ''' Sygnatura formularza
    ''' </summary>
    ''' <remarks></remarks>
    Dim sygnatura As String = "KONTA_ANALITYCZNE_OBROTY" ' nazwa formularza do obsługi uprawnień przy logowaniu

    ''' <summary>
    ''' Uprawnienia pobrane z bazy dla aktualnego użytkownika
    ''' </summary>
    ''' <remarks></remarks>
    Dim uprawnienia As Funkcje.Uprawnienia

    ''' <summary>
    ''' Zero until the constructor sets the caller's values.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0 ' identyfikator okresu bilansowego
    Private id_konto As Integer = 0 ' identyfikator konta

    ''' <summary>
    ''' Wystąpienie problemów z bazą danych
    ''' </summary>
    ''' <remarks></remarks>
    Dim bProblemy As Boolean = False

    ''' <summary>
    ''' Przechowuje standardowy kolor pola formularza, gdy pole otrzymuje focus
    ''' zmienia kolor tła. Po utracie focusa przywracany jest standardowy kolor.
    ''' </summary>
    ''' <remarks></remarks>
    Private pom_kolor As Color

    ''' <summary>
    ''' Ustaw_klawisze treats any value other than Odblokowane as locked.
    ''' </summary>
    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' <para>Konstruktor klasy</para>
    ''' <example>
    ''' <code>
    ''' Dim oFormKontaObroty As New VelveZo.FormKontaObroty(id_okres_bilansowy, id_konto)
    ''' oFormKontaObroty.ShowDialog
    ''' </code>
    ''' </example>
    ''' </summary>
    ''' <param name="par_id_okres_bilansowy">Identyfikator wybranego okresu bilansowego</param>
    ''' <param name="par_id_konto">Identyfikator wybranego konta</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_konto As Integer)
        ' tworzenie komponentów interfejsu wg projektu
        InitializeComponent()
        Try
            Me.SetStyle(ControlStyles.StandardDoubleClick, True)
            Me.SetStyle(ControlStyles.StandardClick, True)
            id_okres_bilansowy = par_id_okres_bilansowy
            id_konto = par_id_konto
            ' Both table adapters and Funkcje.SQL must share the session connection before Load
            ' runs the fills.
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
            KontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            Fk_sumy_kontTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Catch ex As Exception
            ' The form is still shown after a failure here; the flag only disables F5 and F6.
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
        End Try

    End Sub

    Private Sub FormKontaObroty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Laduj_dane catches its own exceptions and only sets bProblemy, so Load carries on
            ' and the form opens with F5/F6 disabled.
            Laduj_dane()
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
            ' Focus goes to the grid because Esc, F5 and F6 are handled only in the grid's
            ' KeyDown.
            Me.Fk_sumy_kontDataGridView.Select()
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            ' Closing from Load ends the form before it is shown.
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Ładowanie danych z bazy danych
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Laduj_dane()
        Try
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            ' The account row is loaded even without view permission, so the symbol and name
            ' header still shows.
            KontaTableAdapter.FillBy_id_okres_bilansowy__id_konto(Me.DataSetKontaObroty.konta, id_okres_bilansowy, id_konto)
            If uprawnienia.przegladanie = True Then
                Fk_sumy_kontTableAdapter.FillBy__id_okres_bilansowy__id_konto(Me.DataSetKontaObroty.fk_sumy_kont, id_okres_bilansowy, id_konto)
            Else
                ' Without permission the sums grid stays empty; F5/F6 remain enabled but do
                ' nothing because no row is current.
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
        Catch ex As Exception
            bProblemy = True
            Funkcje.MessageBox_Error("Wystapił problem z dostępem do bazy danych (2)!")
        End Try
    End Sub

    ''' <summary>
    ''' Ustawianie standardowych parametrów wyglądu formularza
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Ustaw_formularz()
        Try
            ' ustawienie parametrów formularza
            Me.Fk_sumy_kontDataGridView.ReadOnly = True
            Me.Fk_sumy_kontDataGridView.AllowUserToAddRows = False
            Me.Fk_sumy_kontDataGridView.AllowUserToDeleteRows = False
            ' uzupełnienie opisów klawiszy
            Me.Fk_sumy_kontBindingNavigator.BindingNavigatorF5.Text = "Transakcje (F5)"
            Me.Fk_sumy_kontBindingNavigator.BindingNavigatorF6.Text = "Korekty BO (F6)"
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Ustawianie standardowych warunków pracy z klawiszami funkcyjnymi
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        Try
            ' blokowanie na podstawie stanu formularza
            If nStan = Blokada.Odblokowane Then
                Me.Fk_sumy_kontBindingNavigator.OdblokowaneESC = True
                ' F5 and F6 stay disabled if the constructor or the data load already failed; Load
                ' calls this after Laduj_dane so that flag is set by then.
                Me.Fk_sumy_kontBindingNavigator.OdblokowaneF5 = If(bProblemy = True, False, True)
                Me.Fk_sumy_kontBindingNavigator.OdblokowaneF6 = If(bProblemy = True, False, True)
            Else
                Me.Fk_sumy_kontBindingNavigator.OdblokowaneESC = False
                Me.Fk_sumy_kontBindingNavigator.OdblokowaneF5 = False
                Me.Fk_sumy_kontBindingNavigator.OdblokowaneF6 = False
            End If
            ' klawisze widoczne
            Me.Fk_sumy_kontBindingNavigator.WidoczneESC = True
            Me.Fk_sumy_kontBindingNavigator.WidoczneF5 = True
            Me.Fk_sumy_kontBindingNavigator.WidoczneF6 = True
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Obsługa klawiszy funkcyjnych - przejmowanie sterowania od BindingNavigatora
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Fk_sumy_kontDataGridView.KeyDown
        ' Keys already marked handled elsewhere are skipped so they do not act twice.
        If e.Handled = False Then
            If e.KeyCode = Keys.Escape Then ' wyjście z formularza
                Me.Close()
            ElseIf e.KeyCode = Keys.F5 Then ' transakcje
                Dim dataRowView1 As DataRowView = Fk_sumy_kontBindingSource.Current
                ' With an empty grid Current is Nothing and the key does nothing.
                If Not dataRowView1 Is Nothing Then
                    ' The month comes from the selected row, while the balance period and account
                    ' come from the constructor; F5 passes 1 and F6 passes 2 for the same month.
                    Dim oFormKontaTransakcje As New FormKontaTransakcje(id_okres_bilansowy, dataRowView1("id_okres"), id_konto, Stale.TypDziennika.Dokumenty)
                    oFormKontaTransakcje.ShowDialog()
                End If
            ElseIf e.KeyCode = Keys.F6 Then ' korekty BO
                Dim dataRowView1 As DataRowView = Fk_sumy_kontBindingSource.Current
                If Not dataRowView1 Is Nothing Then
                    Dim oFormKontaTransakcje As New FormKontaTransakcje(id_okres_bilansowy, dataRowView1("id_okres"), id_konto, Stale.TypDziennika.KorektyBO)
                    oFormKontaTransakcje.ShowDialog()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Kolorowanie pól tekstowych i numerycznych przy zdobyciu fokusa (coloring)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Focus_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Only one colour is kept, so each Leave must follow the Enter of the same field.
            pom_kolor = Funkcje.Focus_Enter_Color(sender)
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Odkolorowywanie pól tekstowych i numerycznych przy utracie fokusa (coloring)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Focus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Funkcje.Focus_Leave_Color(sender, pom_kolor)
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

End Class
