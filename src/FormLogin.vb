''' <summary>
''' A login dialog that checks database credentials by making a real query. The load handler and the
''' checkbox handler both call UstawFormularz, which switches between integrated and typed login.
''' OK, Enter in the password box, and Autoryzuj all lead to one attempt. Each attempt writes the
''' credentials into the shared Stan.oBazaDanych before anything else runs. The dialog closes with
''' OK only after the configuration table fills without an error.
''' </summary>
Public Class FormLogin

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Autoryzuj()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub MyMaskedTextBoxHaslo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyMaskedTextBoxHaslo.KeyPress
        ' ChrW(13) is Enter. Marking it handled stops the default key processing, so Enter submits
        ' the password.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Autoryzuj()
        End If
    End Sub

    ''' <summary>
    ''' The login is proven by filling DataSetOkresy.konfiguracja over the new connection. Any
    ''' exception leaves the dialog open, so the user can retry or cancel.
    ''' </summary>
    Private Sub Autoryzuj()
        If MyMaskedTextBoxUzytkownik.Text <> "" Then
            If MyCheckBoxTypAutoryzacji.Checked Then
                Stan.oBazaDanych.IntegratedSecurity = "YES"
            Else
                Stan.oBazaDanych.IntegratedSecurity = "NO"
            End If
            Stan.oBazaDanych.UserID = Trim(MyMaskedTextBoxUzytkownik.Text)
            Stan.oBazaDanych.Password = Trim(MyMaskedTextBoxHaslo.Text)
            Stan.oBazaDanych.ConnectionReset()
            Try
                Stan.oMdiForm.WyswietlKomunikat("Trwa autoryzacja. Proszę czekać...", 0)
                KonfiguracjaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
                KonfiguracjaTableAdapter.Fill(DataSetOkresy.konfiguracja)
                ' Setting DialogResult on a modal form closes it. This line runs only if Fill did
                ' not throw.
                DialogResult = System.Windows.Forms.DialogResult.OK
            Catch ex As System.Data.SqlClient.SqlException
                If ex.Number = 18456 Then
                    'informuje o błędnej nazwę użytkownika lub hasło
                    Stan.oMdiForm.WyswietlOstrzezenie("Nieprawidłowa nazwa użytkownika lub hasło !")
                Else
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystąpił problem z dostępem do bazy danych !", ex)
                End If
            Catch ex As Exception
                Funkcje.Message_Clear()
                Funkcje.MessageBox_Error("Wystąpił problem z dostępem do bazy danych !", ex)
            End Try
        Else
            Stan.oMdiForm.WyswietlOstrzezenie("Nieprawidłowa nazwa użytkownika lub hasło !")
        End If
    End Sub

    Private Sub FormLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'przypisuje typ autoryzacji
        If Trim(UCase(Stan.oBazaDanych.IntegratedSecurity)) = "YES" Then
            MyCheckBoxTypAutoryzacji.Checked = True
        End If
        UstawFormularz()
    End Sub

    Private Sub UstawFormularz()
        If MyCheckBoxTypAutoryzacji.Checked Then
            MyMaskedTextBoxUzytkownik.Enabled = False
            MyMaskedTextBoxHaslo.Enabled = False
            ' In integrated mode these placeholder values are what Autoryzuj trims and stores as
            ' UserID and Password.
            MyMaskedTextBoxUzytkownik.Text = My.User.Name
            MyMaskedTextBoxHaslo.Text = "********"
            Me.Text = "Autoryzacja zintegrowana"
        Else
            MyMaskedTextBoxUzytkownik.Enabled = True
            MyMaskedTextBoxHaslo.Enabled = True
            MyMaskedTextBoxUzytkownik.Text = ""
            MyMaskedTextBoxHaslo.Text = ""
            Me.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Setting Checked during Load also raises this event when the value changes, so the form is
    ''' set up twice then.
    ''' </summary>
    Private Sub MyCheckBoxTypAutoryzacji_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles MyCheckBoxTypAutoryzacji.CheckedChanged
        UstawFormularz()
    End Sub
End Class
