' Shared helpers for the Windows Forms screens: highlighting the control that has focus and
' restoring it, standard message boxes with fixed captions, status text on the main form held in
' oMdiForm, and small string, date and permission conversions. Focus_Enter_Color returns the color
' it replaced, and the caller must keep that value and pass it back to Focus_Leave_Color, so the
' two calls work as a pair. The MessageBox_Error overloads all end in the String overload, and the
' detailed ones first ask whether to show details.
Imports System.Data.SqlClient
Module Funkcje
    Public SQL As New DataSetWspolneTableAdapters.fk_wspolne_funkcjeTableAdapter
    ''' <summary>
    ''' Function changing pane background color when entering 
    ''' </summary>
    Public Function Focus_Enter_Color(ByVal sender As Object)
        'zmiana koloru tła kontrolki po wejsciu w nia
        Dim pom_kolor As Color
        ' Matching is on the exact runtime type name, so a subclass of a listed control is handled
        ' only if its full name is listed here, as the custom grid is.
        Select Case sender.GetType.ToString
            Case "System.Windows.Forms.TextBox"
                Dim pom_sender As TextBox
                pom_sender = CType(sender, TextBox)
                pom_kolor = pom_sender.BackColor
                pom_sender.BackColor = Color.LemonChiffon
            Case "System.Windows.Forms.MaskedTextBox"
                Dim pom_sender As MaskedTextBox
                pom_sender = CType(sender, MaskedTextBox)
                pom_kolor = pom_sender.BackColor
                pom_sender.BackColor = Color.LemonChiffon
            Case "System.Windows.Forms.ComboBox"
                Dim pom_sender As ComboBox
                pom_sender = CType(sender, ComboBox)
                pom_kolor = pom_sender.BackColor
                pom_sender.BackColor = Color.LemonChiffon
            Case "System.Windows.Forms.DateTimePicker"
                Dim pom_sender As DateTimePicker
                pom_sender = CType(sender, DateTimePicker)
                pom_kolor = pom_sender.BackColor
                pom_sender.BackColor = Color.LemonChiffon
            ' For grids, the rows' default cell style is changed rather than the control's
            ' BackColor.
            Case "System.Windows.Forms.DataGridView", "VelveZo.myDataGridView"
                Dim pom_sender As DataGridView
                pom_sender = CType(sender, DataGridView)
                pom_kolor = pom_sender.RowsDefaultCellStyle.BackColor
                pom_sender.RowsDefaultCellStyle.BackColor = Color.LemonChiffon
            ' Any other control is left untouched and Color.Red is returned; Focus_Leave_Color
            ' then also ignores that control type.
            Case Else
                pom_kolor = Color.Red
        End Select
        Return pom_kolor
    End Function
    ''' <summary>
    '''  Function is changing pane background color when leaving 
    ''' </summary>
    Public Sub Focus_Leave_Color(ByVal sender As Object, ByVal pom_kolor As Color)
        'zmiana koloru tła kontrolki po wyjsciu z nia
        Select Case sender.GetType.ToString
            Case "System.Windows.Forms.TextBox"
                Dim pom_sender As TextBox
                pom_sender = CType(sender, TextBox)
                pom_sender.BackColor = pom_kolor
            Case "System.Windows.Forms.MaskedTextBox"
                Dim pom_sender As MaskedTextBox
                pom_sender = CType(sender, MaskedTextBox)
                pom_sender.BackColor = pom_kolor
            Case "System.Windows.Forms.ComboBox"
                Dim pom_sender As ComboBox
                pom_sender = CType(sender, ComboBox)
                pom_sender.BackColor = pom_kolor
            Case "System.Windows.Forms.DateTimePicker"
                Dim pom_sender As DateTimePicker
                pom_sender = CType(sender, DateTimePicker)
                pom_sender.BackColor = pom_kolor
            ' Restores the same row style property that Focus_Enter_Color changed; unlisted types
            ' fall through with no change.
            Case "System.Windows.Forms.DataGridView", "VelveZo.myDataGridView"
                Dim pom_sender As DataGridView
                pom_sender = CType(sender, DataGridView)
                pom_sender.RowsDefaultCellStyle.BackColor = pom_kolor
        End Select
    End Sub
    ''' <summary>
    ''' Returns the dialog result so that callers can branch on DialogResult.Yes or No.
    ''' </summary>
    Public Function MessageBox_Pytanie(ByVal tekst As String) As System.Windows.Forms.DialogResult
        Return MessageBox.Show(tekst, "Pytanie", _
                        MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Question)
    End Function
    Public Sub MessageBox_Komunikat(ByVal tekst As String)
        MessageBox.Show(tekst, "Komunikat", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)
    End Sub
    Public Sub MessageBox_Ostrzezenie(ByVal tekst As String)
        MessageBox.Show(tekst, "Ostzeżenie", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Exclamation)
    End Sub
    Public Sub MessageBox_Error(ByVal tekst As String)
        MessageBox.Show(tekst, "Błąd", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
    End Sub
    ''' <summary>
    ''' Builds the message plus the exception type name, separated by blank lines, and shows it
    ''' through the String overload; if that fails, for example when ex is Nothing, a fixed fallback
    ''' box is shown instead.
    ''' </summary>
    Public Sub MessageBox_Error(ByVal ex As Exception)
        Dim pom As String = ""
        Try
            pom = pom + ex.Message.ToString + vbCrLf + vbCrLf
            pom = pom + ex.GetType.ToString + vbCrLf + vbCrLf
            MessageBox_Error(pom)
        Catch e As Exception
            MessageBox.Show("ERROR !!!", "ERROR !!!", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the caller's text first; the exception's message and type are shown only if the user
    ''' answers Yes.
    ''' </summary>
    Public Sub MessageBox_Error(ByVal tekst As String, ByVal ex As Exception)
        If MessageBox.Show(tekst & vbCrLf & _
                        "Wyświetlić szczegóły ?", "Błąd", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then
            MessageBox_Error(ex)
        End If
    End Sub

    Public Sub MessageBox_Error(ByVal tekst As String, ByVal ex As SqlException)
        ' Severity class 15 with state 1, 2 or 3 is treated as text meant for the user: only
        ' ex.Message is shown, as information, warning or error respectively, and no details are
        ' offered. Any other pair, for example class 16 with state 1, falls through to the
        ' question about details below.
        If ex.Class = 15 And ex.State = 1 Then
            MessageBox_Komunikat(ex.Message)
            Exit Sub
        End If
        If ex.Class = 15 And ex.State = 2 Then
            MessageBox_Ostrzezenie(ex.Message)
            Exit Sub
        End If
        If ex.Class = 15 And ex.State = 3 Then
            MessageBox_Error(ex.Message)
            Exit Sub
        End If
        If MessageBox.Show(tekst & vbCrLf & "Wyświetlić szczegóły ?", "Błąd", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then
            ' The cast makes the call resolve to the Exception overload, which shows the message
            ' and type name.
            MessageBox_Error(CType(ex, Exception))
        End If
    End Sub
    ''' <summary>
    ''' Unlike the Exception overload, this one adds the full Exception.ToString text after the
    ''' context and type; Chr(13)+vbLf is the CRLF pair.
    ''' </summary>
    Public Sub MessageBox_Error(ByVal e As DataGridViewDataErrorEventArgs)
        Dim pom As String = ""
        Try
            pom = pom + e.Context.ToString + Chr(13) + vbLf + Chr(13) + vbLf
            pom = pom + e.Exception.GetType.ToString + Chr(13) + vbLf + Chr(13) + vbLf
            pom = pom + e.Exception.ToString + Chr(13) + vbLf + Chr(13) + vbLf
            MessageBox_Error(pom)
        Catch ex As Exception
            MessageBox.Show("ERROR !!!", "ERROR !!!", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub Message_Connecting()
        ' Passes the text with 0 to the main form; oMdiForm must already be set, otherwise this
        ' raises a NullReferenceException.
        oMdiForm.WyswietlKomunikat("Nawiązywanie połaczenia z bazą danych. Proszę czekać ...", 0)
    End Sub
    Public Sub Message_Connecting(ByVal tekst)
        oMdiForm.WyswietlKomunikat(tekst, 0)
    End Sub
    Public Sub Message_NotConnected()
        ' The status text is cleared before the modal error box appears.
        oMdiForm.WyswietlKomunikat("", 0)
        MessageBox_Error("Wystąpił problem z dostępem do bazy danych !")
    End Sub
    Public Sub Message_NotConnected(ByVal ex As Exception)
        oMdiForm.WyswietlKomunikat("", 0)
        If MessageBox.Show("Wystąpił problem z dostępem do bazy danych !" + vbCrLf + _
                           "Wyświetlić szczegóły ?", "Błąd", _
                           MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Error) = DialogResult.Yes Then
            MessageBox_Error(ex)
        End If
    End Sub
    Public Sub Message_Clear()
        oMdiForm.WyswietlKomunikat("", 0)
    End Sub
    ''' <summary>
    ''' Keeps the year, month and day and drops the time, so 14:30 on a given day becomes midnight
    ''' of that day; the result has Kind Unspecified and is returned as Object, since no return type
    ''' is declared.
    ''' </summary>
    Public Function DataBezCzasu(ByVal DataCzas As Date)
        Return New Date(DataCzas.Year, DataCzas.Month, DataCzas.Day)
    End Function
    Public Class Uprawnienia
        Public przegladanie As Boolean = False
        Public edycja As Boolean = False
        Public dodawanie As Boolean = False
        Public usuwanie As Boolean = False
        Public uruchamianie As Boolean = False
    End Class
    ''' <summary>
    ''' Reads the string as positional flags, where only the character "1" grants a right. Positions
    ''' past the end read as empty and give False, so "101" grants the first and third rights and
    ''' leaves the last two off.
    ''' </summary>
    Public Function DekodujUprawnienia(ByVal uprawnienia As String) As Uprawnienia
        Dim oUprawnienia As New Uprawnienia
        oUprawnienia.przegladanie = (Mid(uprawnienia, 1, 1) = "1")
        oUprawnienia.edycja = (Mid(uprawnienia, 2, 1) = "1")
        oUprawnienia.dodawanie = (Mid(uprawnienia, 3, 1) = "1")
        oUprawnienia.usuwanie = (Mid(uprawnienia, 4, 1) = "1")
        oUprawnienia.uruchamianie = (Mid(uprawnienia, 5, 1) = "1")
        Return oUprawnienia
    End Function
    Public Sub Pauza(ByVal Milliseconds As Long)
        ' Blocks the calling thread; CInt throws OverflowException for values outside the Integer
        ' range.
        Sleep(CInt(Milliseconds))
    End Sub
    Private Declare Sub Sleep Lib "kernel32" (dwMilliseconds As Integer)

    Public Function InverseCase(ByVal tekst1 As String) As String
        ' odwróconie wielkości liter
        Dim i As Integer
        Dim in_znak As Char
        Dim out_tekst = ""

        ' Walks the string with 1-based Mid. Lowercase letters become uppercase, uppercase letters
        ' become lowercase, and all other characters are copied, so "aB1" becomes "Ab1".
        For i = 1 To Len(tekst1)
            in_znak = CType(Mid(tekst1, i, 1), Char)
            If (Char.IsLetter(in_znak) And Char.IsLower(in_znak)) = True Then
                out_tekst = out_tekst + UCase$(Mid(tekst1, i, 1))
            ElseIf (Char.IsLetter(in_znak) And Char.IsUpper(in_znak)) = True Then
                out_tekst = out_tekst + LCase$(Mid(tekst1, i, 1))
            Else
                out_tekst = out_tekst + Mid(tekst1, i, 1)
            End If
        Next i
        Return out_tekst
    End Function

    ''' <summary>
    ''' Trims the text, removes hyphens, dots and all whitespace, then uppercases it, so " 12-34.5 6
    ''' " becomes "123456"; the result is written back to the same control.
    ''' </summary>
    Public Sub WyczyscNip(ByRef control As System.Windows.Forms.MaskedTextBox)
        Dim pom As String = control.Text.Trim
        pom = pom.Replace("-", "").Replace(".", "")
        pom = System.Text.RegularExpressions.Regex.Replace(pom, "\s+", "")
        control.Text = pom.ToUpper
    End Sub
End Module
