''' <summary>
''' Confirmation dialog that deletes the balance year whose id and name the constructor receives. On
''' load it asks the database for the current user's rights for the "USUN_ROK" signature and enables
''' OK only when running is allowed and the id is positive. OK calls a database function through the
''' table adapter; a result of 0 means the year still holds months and nothing is removed. Any other
''' result clears the selected period in the shared Stan state and refreshes the main window's
''' display.
''' </summary>
Public Class FormOkresBilansowyUsun


    Private sygnatura As String = "USUN_ROK"
    Private uprawnienia As Funkcje.Uprawnienia
    Public id_okres_bilansowy As Integer
    Private nazwa_okresu_bilansowego As String = ""

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_nazwa_okresu_bilansowego As String)

        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Dodano wszelkie inicjowania po wywołaniu InitializeComponent().
        id_okres_bilansowy = par_id_okres_bilansowy
        nazwa_okresu_bilansowego = par_nazwa_okresu_bilansowego

        ' Both the shared SQL helper and the adapter must use the shared connection before Load
        ' and OK run, since each queries through them.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            Dim funkcja_wynik As Integer

            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)
            ' Calling .Value throws if the function returns null, which lands in the catch below.
            funkcja_wynik = Me.Okresy_bilansoweTableAdapter.fk_usun_okres_bilansowy(id_okres_bilansowy).Value
            Stan.oMdiForm.WyswietlKomunikat("", 0)

            If funkcja_wynik = 0 Then
                MessageBox.Show("Nie można usunąć roku bilansowego, ponieważ zawiera miesiące! ")
            Else
                ' The month and the year are both reset because the selected month belonged to the
                ' removed year.
                Stan.id_okres = 0
                Stan.nazwa_okresu = ""
                Stan.id_okres_bilansowy = 0
                Stan.nazwa_okresu_bilansowego = ""
                Stan.oMdiForm.WyswietlOkresBilansowy()
                MessageBox.Show("Rok bilansowy " & nazwa_okresu_bilansowego & " został usunięty ! ")
            End If

        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
        End Try

        ' Closes after success, refusal or error alike.
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub FormOkresBilansowyUsun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)

            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Stan.oMdiForm.WyswietlKomunikat("", 0)

            If uprawnienia.uruchamianie Then
                ' An id of 0 or less is treated as having no period to delete.
                If id_okres_bilansowy > 0 Then
                    Me.TextBox1.Text = "Usunąć rok bilansowy " & nazwa_okresu_bilansowego & " ?"
                    Me.OK_Button.Enabled = True
                Else
                    Me.TextBox1.Text = "Nie ma żadnych okresów bilansowych."
                    Me.OK_Button.Enabled = False
                End If
            Else
                Me.TextBox1.Text = "Brak uprawnień do uruchomienia operacji."
                Me.OK_Button.Enabled = False
            End If


        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
            ' Closing here keeps OK from being used without a completed rights check.
            Me.Close()
        End Try
    End Sub
End Class
