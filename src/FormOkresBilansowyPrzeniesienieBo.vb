' Dialog that loads a balance period's opening balance from the previous year. On load it reads
' the user's permissions for this form's signature and disables OK when running is not allowed. OK
' asks for confirmation, then calls one database function with the period id and a 0/1 flag.
Imports System.Windows.Forms
Imports VelveZo.Funkcje

Public Class FormOkresBilansowyPrzeniesienieBo
    Dim sygnatura As String = "WCZYTAJ_BILANS_OTWARCIA"
    Dim uprawnienia As Uprawnienia

    'Przechowuje id okresu bilansowego, w którym jesteśmy !!!
    Dim id_okres_bilansowy As Integer = 0

    Public Sub New(ByVal par_id_okres_bilansowy As Integer)

        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()
        id_okres_bilansowy = par_id_okres_bilansowy

        ' Add any initialization after the InitializeComponent() call.
        SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If MessageBox_Pytanie("Wczytać bilans otwarcia z ROKU POPRZEDNIEGO ?") = DialogResult.Yes Then
            Try
                Message_Connecting()

                ' IIf maps the checkbox to 1 when checked and 0 otherwise, so a checked box sends
                ' (id_okres_bilansowy, 1).
                Okresy_bilansoweTableAdapter.fk_przenies_bilans_otwarcia_na_nowy_rok(id_okres_bilansowy, IIf(MyCheckBoxUsuwac_przelewy.Checked, 1, 0))

                Message_Clear()
                MessageBox_Komunikat("Bilans otwarcia został wczytany.")
            Catch Ex As SqlClient.SqlException
                Message_Clear()
                MessageBox_Error("Wystąpił problem z wykonaniem operacji!", Ex)
            Catch Ex As Exception
                Message_Clear()
                MessageBox_Error("Wystąpił problem z wykonaniem operacji!", Ex)
            End Try

            ' Closes after success and after an error, but not when the user answers No.
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub FormOkresBilansowyPrzeniesienieBo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Message_Connecting()

            '1. Pobieramy uprawnienia użytkownika do wykonania czynności !!!
            uprawnienia = DekodujUprawnienia(SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Message_Clear()

            ' Without run permission the form stays open with an explanation, and OK cannot start
            ' the transfer.
            If uprawnienia.uruchamianie = False Then
                TextBox1.Text = "Brak uprawnień do uruchomienia operacji."
                OK_Button.Enabled = False
            End If

        Catch Ex As SqlClient.SqlException
            Message_Clear()
            MessageBox_Error("Wystąpił problem z wykonaniem operacji!", Ex)
            ' Closes when permissions could not be read.
            Me.Close()
        Catch Ex As Exception
            Message_Clear()
            MessageBox_Error("Wystąpił problem z wykonaniem operacji!", Ex)
            Me.Close()
        End Try
    End Sub

End Class
