''' <summary>
''' Creates a new accounting period in the database for a chosen year. On load, the form checks the
''' user's rights under the NOWY_ROK signature and fills the periods table. It then proposes a year,
''' or disables the dialog when the user lacks the right. OK passes the typed year to
''' fk_utworz_okres_bilansowy. The public nRok lets the caller read the year after a DialogResult of
''' OK.
''' </summary>
Public Class FormOkresBilansowyNowy

  Dim sygnatura As String = "NOWY_ROK"
  Dim uprawnienia As Funkcje.Uprawnienia

  Public nRok As Integer = 0

  Public Sub New()

    InitializeComponent()

    ' Both the shared SQL helper and the adapter must share the application's connection before
    ' Load runs its queries.
    Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
    Me.Okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
  End Sub

  Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
    Dim ret As Integer

    Try
      Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...")
      ' Val reads leading digits only, so empty or non-numeric text yields 0.
      nRok = Val(myMaskedTextBoxRok.Text)
      ret = Okresy_bilansoweTableAdapter.fk_utworz_okres_bilansowy(nRok)
      Stan.oMdiForm.WyswietlKomunikat()

      ' A zero return means no period was created; any other value counts as success.
      If ret = 0 Then
        MessageBox.Show("Nie można utworzyć nowego okresu bilansowego! ")

      Else
        MessageBox.Show("Rok bilansowy został utworzony! ")
        ' zwroc fakt utworzenia okresu bilansowego
        Me.DialogResult = Windows.Forms.DialogResult.OK

      End If

    Catch ex As Exception
      Stan.oMdiForm.WyswietlKomunikat()
      MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
    End Try

    ' Close runs on every path, so failures end the dialog without DialogResult.OK.
    Close() ' wyjdz z formularza ze zwrotem fkltu utworzenia roku obrachunkowego

  End Sub

  Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
    Close()
  End Sub

  Private Sub FormOkresBilansowyNowy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    Dim row As DataSetOkresy.okresy_bilansoweRow

    Try
      Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...")

      uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

      Me.Okresy_bilansoweTableAdapter.Fill(Me.DataSetOkresy.okresy_bilansowe)

      Stan.oMdiForm.WyswietlKomunikat()

      If uprawnienia.uruchamianie = True Then

        For Each row In Me.DataSetOkresy.okresy_bilansowe.Rows
          ' Keeps the highest rok_od; for rows 2022 and 2023 nRok becomes 2023, proposed below as
          ' 2024.
          If row.rok_od > nRok Then nRok = row.rok_od
        Next

        If nRok = 0 Then

          nRok = Today.Year
        Else

          nRok += 1

        End If

        myMaskedTextBoxRok.Text = nRok.ToString

      Else

        ' Without the right, OK is disabled, so no period can be created.
        myMaskedTextBoxRok.Text = "0"
        myMaskedTextBoxRok.Visible = False
        TextBox1.Text = "Brak uprawnień do uruchomienia operacji."
        OK_Button.Enabled = False

      End If

    Catch ex As Exception
      Stan.oMdiForm.WyswietlKomunikat()
      MessageBox.Show("Wystapił problem z dostępem do bazy danych !")
      Close()
    End Try

  End Sub

  Private Sub TextBoxRok_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles myMaskedTextBoxRok.Validating

    ' Cancelling keeps focus in the box for years outside 2000–2050, e.g. 1999.
    If ((Val(myMaskedTextBoxRok.Text) < 2000) Or (Val(myMaskedTextBoxRok.Text) > 2050)) Then e.Cancel = True
  End Sub
End Class
