' Mono's MessageBox shows a form of its own, owned by the form whose window loop is running (a
' window shown modally), and never disposes it. A modal window the program drops undisposed (the
' start-up's FormOkresBilansowyNowy, the users' window) is later collected together with that box,
' and Mono's finalizer parts the two: it lays the window out on the finalizer thread, where its
' fonts may already be finalized, GDI+ throws (InvalidParameter) and the program dies. .NET's
' message box leaves nothing behind. The program's message boxes come here: once answered, the box
' is parted from the form owning it, on the window thread.
Friend NotInheritable Class MessageBox
    Public Shared Function Show(ByVal text As String, Optional ByVal caption As String = "",
                                Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.None,
                                Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
        Show = System.Windows.Forms.MessageBox.Show(text, caption, buttons, icon, defaultButton)
        For Each okno As Form In Application.OpenForms
            For Each oknoPodrzedne As Form In okno.OwnedForms
                If Not oknoPodrzedne.Visible AndAlso oknoPodrzedne.GetType().Name = "MessageBoxForm" Then okno.RemoveOwnedForm(oknoPodrzedne)
            Next
        Next
    End Function
End Class
