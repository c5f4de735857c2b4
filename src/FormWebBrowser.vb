''' <summary>
''' A form hosts a WebBrowser control that opens a given address or, when that address is blank,
''' shows an HTML page built around supplied text. The constructor stores both values. Form load and
''' the home button both call Strona_startowa to choose between them, while other toolbar buttons go
''' back, forward or print. Each navigation writes the current URL into the title bar, and closing
''' the form stops any loading.
''' </summary>
Public Class FormWebBrowser
    Dim Link As String = ""
    Dim DocumentText As String = ""

    Public Sub New(ByVal par_link As String, ByVal par_tekst As String)

        InitializeComponent()
        Link = par_link
        ' Text that is empty or only spaces is replaced by a fixed message, so the fallback page
        ' always has content.
        If Trim(par_tekst) = "" Then
            par_tekst = "Strona niedostępna."
        End If
        ' The text goes into the page as is, so any markup in it is rendered as HTML.
        DocumentText = "<html><head><meta http-equiv=""Content-Language"" content=""pl""><meta http-equiv=""Content-Type"" content=""text/html; charset=windows-1250""></head><body><p><font face=""Arial"">" & par_tekst & "</font></p></body></html>"
    End Sub

    Private Sub FormWebBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Strona_startowa()
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        Me.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub Strona_startowa()
        If Trim(Link) = "" Then
            WebBrowser1.DocumentText = DocumentText
        Else
            ' A non-blank link that is not a valid absolute URI makes the Uri constructor throw,
            ' either during Load or on the home button click.
            WebBrowser1.Url = New System.Uri(Link)
        End If
    End Sub

    Private Sub FormWebBrowser_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        WebBrowser1.Stop()
    End Sub

    Private Sub ToolStripButtonStronaGowna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonStronaGowna.Click
        Strona_startowa()
    End Sub

    Private Sub ToolStripButtonWstecz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonWstecz.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripButtonDalej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDalej.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ToolStripButtonDrukuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDrukuj.Click
        WebBrowser1.ShowPrintDialog()
    End Sub
End Class
