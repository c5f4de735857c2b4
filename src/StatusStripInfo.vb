''' <summary>
''' Shows messages and a progress bar in a status strip. Komunikat sets the label text and, for a
''' positive duration, arms Timer so Timer_Tick clears it once; Ostrzezenie also beeps. Start sets
''' the range before Krok advances one step per call, and Koniec hides the bar.
''' </summary>
Public Class StatusStripInfo

    Const CzasTrwania = 5000

    Public Sub Ostrzezenie(ByVal tekst As String)
        Komunikat(tekst, CzasTrwania)

        Beep()
    End Sub

    Public Sub Ostrzezenie(ByVal tekst As String, ByVal czas As Integer)
        Komunikat(tekst, czas)

        Beep()
    End Sub


    Public Sub Komunikat(ByVal tekst As String)
        Komunikat(tekst, CzasTrwania)
    End Sub

    Public Sub Komunikat(ByVal tekst As String, ByVal czas As Integer)
        ' Stopping first restarts the countdown, so an older message's tick can't blank the new
        ' text early.
        Timer.Enabled = False
        ToolStripStatusLabel.Text = tekst
        ' Zero or a negative duration keeps the text until another message replaces it.
        If czas > 0 Then
            Timer.Interval = czas
            Timer.Enabled = True
        End If
        Refresh()
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ToolStripStatusLabel.Text = ""
        Timer.Enabled = False
    End Sub

    Public Sub Start(ByVal max As Integer)
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = max
        ProgressBar.Value = ProgressBar.Minimum
        ProgressBar.Step = 1
        ProgressBar.Visible = True
        Refresh()
    End Sub

    Public Sub Koniec()
        ProgressBar.Visible = False
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = 100
        ProgressBar.Step = 1
        Refresh()
    End Sub

    Public Sub Krok()
        ProgressBar.PerformStep()
        Refresh()
    End Sub

End Class
