''' <summary>
''' Displays, read-only, the journal postings for one account within a given balance period, period
''' and journal type. The constructor stores the four identifiers and points the shared SQL helper
''' and both table adapters at the current database connection. Load then runs Laduj_dane,
''' Ustaw_formularz and Ustaw_klawisze in that order, and moves focus to the grid. Postings are
''' loaded only when the user's permissions for this form allow browsing. Errors set bProblemy and
''' are reported, and most handlers also close the window.
''' </summary>
Public Class FormKontaTransakcje

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_id_konto As Integer, ByVal par_typ_dziennika As Integer)

        ' Wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Dodaj wszelkie inicjowania po wywołaniu metody InitializeComponent().
        Try
            Me.SetStyle(ControlStyles.StandardDoubleClick, True)
            Me.SetStyle(ControlStyles.StandardClick, True)
            ' These fields must be set here because Laduj_dane reads them during Load to filter
            ' both queries.
            id_okres_bilansowy = par_id_okres_bilansowy
            id_konto = par_id_konto
            id_okres = par_id_okres
            typ_dziennika = par_typ_dziennika
            ' Connections are assigned before Load, since the fill calls need them; if this fails,
            ' bProblemy is set but the form is still built.
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
            KontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            DekretyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Ustaw_klawisze uses this to decide whether the navigator's Escape button is enabled.
    ''' </summary>
    Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
    ''' <summary>
    ''' Key passed to the permission lookup for this form.
    ''' </summary>
    Dim sygnatura As String = "KONTA_ANALITYCZNE_OBROTY"
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim id_konto As Integer = 0
    Dim typ_dziennika As Integer = 0
    Dim bProblemy As Boolean = False
    ''' <summary>
    ''' Holds the value returned on grid Enter so that Leave can hand it back.
    ''' </summary>
    Dim pom_kolor As Color
    Private Sub FormKontaObroty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Laduj_dane()
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
            Me.DekretyDataGridView.Select()
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            'problem z
            Me.Close()
        End Try
    End Sub

    Private Sub Laduj_dane()
        Try
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ' The account rows are filled whatever the permissions are; only the postings are
            ' gated.
            Me.KontaTableAdapter.FillBy_id_okres_bilansowy__id_konto(Me.DataSetKontaTransakcje.konta, id_okres_bilansowy, id_konto)
            If uprawnienia.przegladanie = True Then
                ' CByte throws OverflowException for a journal type above 255, which the Catch
                ' below reports as a database problem.
                Me.DekretyTableAdapter.FillBy_id_okres_bilansowy__id_okres__id_konto__typ_dziennika(Me.DataSetKontaTransakcje.dekrety, id_okres_bilansowy, id_okres, id_konto, CByte(typ_dziennika))
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

        Catch ex As Exception
            bProblemy = True
            ' Errors are handled here, so Load still goes on to Ustaw_formularz after a failed
            ' fill.
            Funkcje.MessageBox_Error("Wystapił problem z dostępem do bazy danych (2)!")
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        Try
            ' Ustaw operacje na przyciskach
            DekretyDataGridView.ReadOnly = True
            DekretyDataGridView.AllowUserToAddRows = False
            DekretyDataGridView.AllowUserToDeleteRows = False
            ' Any journal type other than Dokumenty, for example an unknown value, gets the
            ' "Korekty BO" caption.
            If typ_dziennika = Stale.TypDziennika.Dokumenty Then
                Me.Text = "Transakcje"
            Else
                Me.Text = "Korekty BO"
            End If
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            'problem z
            Me.Close()
        End Try
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)

        Try
            If nStan = Blokada.Odblokowane Then
                Me.BindingNavigator.OdblokowaneESC = True
            Else
                Me.BindingNavigator.OdblokowaneESC = False
            End If
            ' The Escape button is always shown; only its enabled state depends on nStan.
            Me.BindingNavigator.WidoczneESC = True
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            'problem z
            Me.Close()
        End Try
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DekretyDataGridView.KeyDown
        ' Sprawdź, czy inne zdarzenia nie obsłużyły tego zdarzenia (anty-BUM).
        If Not e.Handled Then
            ' Escape closes the window only when no earlier handler has marked the key as handled.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Focus_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DekretyDataGridView.Enter
        Try
            pom_kolor = Funkcje.Focus_Enter_Color(sender)
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            'problem z
            Me.Close()
        End Try
    End Sub

    Private Sub Focus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DekretyDataGridView.Leave
        Try
            Funkcje.Focus_Leave_Color(sender, pom_kolor)
        Catch ex As Exception
            bProblemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            'problem z
            Me.Close()
        End Try
    End Sub

End Class
