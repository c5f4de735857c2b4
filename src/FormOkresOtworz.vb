''' <summary>
''' Lets the user reopen the most recently closed period belonging to the id_okres_bilansowy passed
''' in. On load, the form reads the user's permissions for this form, fills the period rows, picks
''' the closed row with the highest numer_okresu into id_okres and nazwa_okresu, and enables OK only
''' when a row was found and the user is permitted. OK passes both ids to fk_otworz_okres, reports
''' the result and closes the form.
''' </summary>
Public Class FormOkresOtworz

    ''' <summary>
    ''' Sent with the user ID to fk_uprawnienia_do_formularza, so this key decides which permissions
    ''' are decoded.
    ''' </summary>
    Private sygnatura As String = "COFNIJ_ZAMKNIECIE_MIESIACA"
    Private uprawnienia As Funkcje.Uprawnienia
    Public id_okres_bilansowy As Integer
    ''' <summary>
    ''' Zero means no closed row was found, and OK stays disabled then.
    ''' </summary>
    Private id_okres As Integer = 0
    Private nazwa_okresu As String = ""

    Public Sub New(ByVal par_id_okres_bilansowy As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        id_okres_bilansowy = par_id_okres_bilansowy
        ' Add any initialization after the InitializeComponent() call.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()

        OkresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        Dim nWynik As New Integer
        Try


            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)

            ' If the result is null, .Value throws and the Catch below reports a database error.
            nWynik = Me.OkresyTableAdapter.fk_otworz_okres(Me.id_okres_bilansowy, Me.id_okres).Value

            Stan.oMdiForm.WyswietlKomunikat("", 0)

            ' Zero is treated as refusal, and any other value as success.
            If nWynik = 0 Then
                MessageBox.Show("Nie można cofnąć zamkniecia miesiąca! ")
            Else
                MessageBox.Show("Miesiąc " & Me.nazwa_okresu & " został otwarty ! ")

            End If

        Catch ex As Exception

            Stan.oMdiForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")


        End Try
        ' The form closes after every outcome, including errors.
        Me.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub FormOkresOtworz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try


            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)

            Me.uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, Me.sygnatura)))

            Me.OkresyTableAdapter.FillBy_id_okres_bilansowy_desc(Me.DataSetOkresy.okresy, Me.id_okres_bilansowy)

            Stan.oMdiForm.WyswietlKomunikat("", 0)


            Dim numer_okresu As Integer = 0
            Me.id_okres = 0
            For Each WierszOkresu As DataSetOkresy.okresyRow In Me.DataSetOkresy.okresy.Rows
                ' Example: closed rows numbered 3 and 5 and an open row 6 give 5. Because the
                ' comparison is strict and starts at 0, a tie keeps the first row met and numbers
                ' of 0 or less are never picked.
                If WierszOkresu.numer_okresu > numer_okresu And WierszOkresu.zamkniety Then
                    numer_okresu = WierszOkresu.numer_okresu
                    Me.id_okres = WierszOkresu.id_okres
                    Me.nazwa_okresu = WierszOkresu.nazwa_okresu

                End If
            Next WierszOkresu

            If Me.uprawnienia.uruchamianie Then

                If Me.id_okres > 0 Then

                    Me.TextBox1.Text = "Cofnąć zamknięcie miesiąc " & Me.nazwa_okresu & " ?"
                    Me.OK_Button.Enabled = True

                Else

                    Me.TextBox1.Text = "Nie ma żadnych zamkniętych miesięcy."
                    Me.OK_Button.Enabled = False

                End If

            Else
                Me.TextBox1.Text = "Brak uprawnień do uruchomienia operacji."
                Me.OK_Button.Enabled = False

            End If

        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
            ' A failed load closes the form before the user can act.
            Me.Close()


        End Try

    End Sub

End Class
