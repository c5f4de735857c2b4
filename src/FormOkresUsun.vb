' Shows a dialog that deletes the newest open month of one balance period. On load it reads the
' user's rights for this form's signature, fills the periods table for the period passed to the
' constructor, and remembers the id and name of the open month with the highest number. OK passes
' that balance period and month id to a database function, whose zero result means the month's
' journals still hold documents.
Imports System.Data.SqlClient
Public Class FormOkresUsun
    Dim sygnatura As String = "USUN_MIESIAC"
    Dim uprawnienia As Uprawnienia
    Public id_okres_bilansowy As Integer
    ''' <summary>
    ''' Stays 0 when no open month is found, and OK is then disabled.
    ''' </summary>
    Dim id_okres As Integer = 0
    Dim nazwa_okresu As String = ""


    Public Sub New(ByVal par_id_okres_bilansowy As Integer)

        ' Ten wywołanie jest wymagane przez projektanta.
        InitializeComponent()
        id_okres_bilansowy = par_id_okres_bilansowy
        ' Both adapters share the application's connection, so the constructor must run before
        ' Load or OK touch the database.
        SQL.Connection = oBazaDanych.ConnectionObject
        OkresyTableAdapter.Connection = oBazaDanych.ConnectionObject

    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim wynik As Integer


        Try
            oMDIForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)
            ' A zero result means the deletion was refused; any other value is reported as
            ' success.
            wynik = OkresyTableAdapter.fk_usun_okres(id_okres_bilansowy, id_okres).Value
            oMDIForm.WyswietlKomunikat("", 0)
            If wynik = 0 Then MessageBox.Show("Nie można usunąć miesiąca, ponieważ dzienniki zawierają dokumenty! ") Else MessageBox.Show("Miesiąc " + nazwa_okresu + " został usunięty ! ")
        Catch ex As Exception
            oMDIForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
        End Try
        ' Closes after success, refusal or error alike.
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub


    Private Sub FormOkresUsun_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim okres As DataSetOkresy.okresyRow
        Dim najwiekszy_numer As Integer
        Try
            oMDIForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)
            uprawnienia = DekodujUprawnienia(CStr(SQL.fk_uprawnienia_do_formularza(oBazaDanych.UserID, sygnatura)))
            OkresyTableAdapter.FillBy_id_okres_bilansowy_desc(DataSetOkresy.okresy, id_okres_bilansowy)
            oMDIForm.WyswietlKomunikat("", 0)
            najwiekszy_numer = 0
            id_okres = 0
            For Each okres In DataSetOkresy.okresy.Rows
                ' The strict comparison keeps the first row on ties. Open months numbered 3 and 2
                ' with a closed 4 select month 3. Numbers of zero or less are never chosen.
                If okres.numer_okresu > najwiekszy_numer And okres.zamkniety = False Then
                    najwiekszy_numer = okres.numer_okresu
                    id_okres = okres.id_okres
                    nazwa_okresu = okres.nazwa_okresu
                End If
            Next
            ' Without run rights OK stays disabled even if an open month exists.
            If uprawnienia.uruchamianie Then

                If id_okres > 0 Then
                    TextBox1.Text = "Usunąć miesiąc " + nazwa_okresu + " ?"
                    OK_Button.Enabled = True
                Else
                    TextBox1.Text = "Nie ma żadnych otwartych miesięcy."
                    OK_Button.Enabled = False
                End If


            Else
                TextBox1.Text = "Brak uprawnień do uruchomienia operacji."
                OK_Button.Enabled = False
            End If
        Catch ex As Exception
            oMDIForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
            Me.Close()
        End Try
    End Sub
End Class
