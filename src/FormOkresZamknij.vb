''' <summary>
''' Closes the earliest still-open month of a single balance period. The constructor must run first,
''' since it stores the balance-period id and points the query helper and table adapter at the
''' application's connection. On load the form reads the user's permissions for its signature, fills
''' the periods of that balance period, and picks the open row with the lowest period number. The OK
''' button is enabled only when the user may run the operation and such a row exists. OK sends both
''' ids to the database close function, reports its result and closes the form whatever happens.
''' </summary>
Public Class FormOkresZamknij
    ''' <summary>
    ''' Sent with the user id to look up the permissions for this form.
    ''' </summary>
    Private sygnatura As String = "ZAMKNIJ_MIESIAC"
    Private uprawnienia As Funkcje.Uprawnienia
    Public id_okres_bilansowy As Integer
    ''' <summary>
    ''' Stays zero when no open month is found; the load handler then disables OK.
    ''' </summary>
    Private id_okres As Integer = 0
    Private nazwa_okresu As String = ""

    Public Sub New(ByVal par_id_okres_bilansowy As Integer)
        ' This call is required by the designer.
        InitializeComponent()

        id_okres_bilansowy = par_id_okres_bilansowy

        ' Add any initialization after the InitializeComponent() call.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        OkresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' zamkniecie okresu
        Try
            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...")
            ' Zero means the month was refused because documents are unbalanced; any other value
            ' counts as closed.
            Dim wynik As Integer = OkresyTableAdapter.fk_zamknij_okres(id_okres_bilansowy, id_okres)
            Stan.oMdiForm.WyswietlKomunikat()

            If wynik = 0 Then
                MessageBox.Show("Nie można zamknąć miesiąca, ponieważ dokumenty są niezbilansowane! ")
            Else
                MessageBox.Show("Miesiąc " & nazwa_okresu & " został zamknięty ! ")
            End If

        Catch ex As Exception
            ' Clears the waiting message that stays shown when the call throws.
            Stan.oMdiForm.WyswietlKomunikat()
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
        End Try
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub FormOkresNowy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...")
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            OkresyTableAdapter.FillBy_id_okres_bilansowy_desc(DataSetOkresy.okresy, id_okres_bilansowy)
            Stan.oMdiForm.WyswietlKomunikat()

            Dim okres As DataSetOkresy.okresyRow
            ' Any open period numbered below this start value replaces it; for example, open rows
            ' 5 and 3 leave period 3 selected.
            Dim najwczesniejszy_numer_okresu As Integer = 999999
            id_okres = 0
            For Each okres In DataSetOkresy.okresy.Rows
                If okres.numer_okresu < najwczesniejszy_numer_okresu And okres.zamkniety = False Then
                    najwczesniejszy_numer_okresu = okres.numer_okresu
                    id_okres = okres.id_okres
                    nazwa_okresu = okres.nazwa_okresu
                End If
            Next

            If uprawnienia.uruchamianie = True Then
                If id_okres > 0 Then
                    TextBox1.Text = "Zamknąć miesiąc " & nazwa_okresu & " ?"
                    Me.OK_Button.Enabled = True
                Else
                    TextBox1.Text = "Nie ma żadnych otwartych miesięcy."
                    Me.OK_Button.Enabled = False
                End If
            Else
                TextBox1.Text = "Brak uprawnień do uruchomienia operacji."
                Me.OK_Button.Enabled = False
            End If
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat()
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
            ' A load failure ends the dialog, so OK can never run without a chosen period.
            Me.Close()
        End Try

    End Sub

End Class
