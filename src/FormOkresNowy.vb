''' <summary>
''' Shows a dialog that offers to create the next month of the given balance period. On load it
''' checks the user's permission for this form's signature, loads the period's rows and finds the
''' latest month. It then advances that month and enables OK, or explains why it cannot. OK sends
''' the advanced month to fk_utworz_okres, reports the result and closes. nMiesiac carries the month
''' from Load to OK, so OK depends on Load having run first.
''' </summary>
Public Class FormOkresNowy
    Dim sygnatura As String = "NOWY_MIESIAC"
    Dim uprawnienia As Funkcje.Uprawnienia
    Public id_okres_bilansowy As Integer
    Public nazwa_okresu_bilansowego As String
    ''' <summary>
    ''' Stays 0 if no rows are loaded, so Load then offers month 1.
    ''' </summary>
    Dim nMiesiac As Integer = 0

    Sub New(par_id_okres_bilansowy As Integer, par_nazwa_okresu_bilansowego As String)
        MyBase.New()

        ' To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Dodaj dowolny kod inicjujący po wywołaniu InitializeComponent().
        id_okres_bilansowy = par_id_okres_bilansowy
        nazwa_okresu_bilansowego = par_nazwa_okresu_bilansowego

        ' Both the shared SQL helper and the table adapter use the current database connection
        ' before Load runs its queries.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        OkresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)
            ' nMiesiac already holds the advanced month from Load, for example 13 for the year
            ' closing; a returned flag of 0 means creation failed.
            Dim flaga As Integer = OkresyTableAdapter.fk_utworz_okres(id_okres_bilansowy, nMiesiac).Value
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            If flaga = 0 Then
                MessageBox.Show("Nie można utworzyć nowego miesiąca ! ")
            Else
                MessageBox.Show("Miesiąc został utworzony ! ")
            End If
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
        End Try
        ' Runs after success, failure or an exception alike.
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Close()
    End Sub

    Private Sub FormOkresNowy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))
            OkresyTableAdapter.FillBy_id_okres_bilansowy_desc(DataSetOkresy.okresy, id_okres_bilansowy)
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            Dim nNumerOkresu As Integer = 0
            ' Takes the month of the row with the largest numer_okresu; on a tie the first such
            ' row wins. Rows numbered 3, 5, 4 give the month of row 5.
            For Each orow As DataSetOkresy.okresyRow In DataSetOkresy.okresy.Rows
                If orow.numer_okresu > nNumerOkresu Then
                    nNumerOkresu = orow.numer_okresu
                    nMiesiac = orow.miesiac
                End If
            Next

            If uprawnienia.uruchamianie Then
                ' Months 0–11 advance by one, month 12 becomes 13 (the year closing), and 13 or
                ' more offers nothing.
                If nMiesiac <= 11 Then
                    nMiesiac += 1
                    TextBox1.Text = "Utworzyć miesiąc " & nazwa_okresu_bilansowego & "/" & LTrim(Str(nMiesiac)) & " ?"
                    OK_Button.Enabled = True
                ElseIf nMiesiac = 12 Then
                    nMiesiac += 1
                    TextBox1.Text = "Utworzyć miesiąc " & nazwa_okresu_bilansowego & "/" & LTrim("Zamknięcie roku") & " ?"
                    OK_Button.Enabled = True
                Else
                    TextBox1.Text = "Nie można utworzyć kolejnego miesiąca."
                    OK_Button.Enabled = False
                End If
            Else
                TextBox1.Text = "Brak uprawnień do uruchomienia operacji."
                OK_Button.Enabled = False
            End If
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
            Close()
        End Try

    End Sub
End Class
