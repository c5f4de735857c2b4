' Prepares an electronic tax declaration and lets the user preview, print or save it as XML. On
' load, the form reads the user's permissions and fills the period lists. The prepare button runs
' a query for the chosen declaration type and month and writes the returned text as UTF-8 to a
' file next to the program, named after the type. That file is shown in the embedded browser, and
' a copy without the stylesheet line is kept in XmlDoc for export. Changing either selection, or
' pressing the home button, blanks the browser and disables printing and export until the
' declaration is prepared again.
Imports System.IO
Imports SigmaReports.Extensions


Public Class FormEDeklaracje
    Dim sygnatura As String = "E-DEKLARACJE"
    ''' <summary>
    ''' Filled during Laduj_dane. The prepare button checks its przegladanie flag before doing
    ''' anything.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    ''' <summary>
    ''' Holds the UTF-8 bytes produced by the last successful prepare, and the export button writes
    ''' exactly these bytes. Export is only enabled after that step, so the array is set by then.
    ''' </summary>
    Dim XmlDoc() As Byte = Nothing
    Dim XmlFile As String = ""

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, par_id_okres As Integer)
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        ' Each adapter gets its connection before any Fill call in Laduj_dane or the prepare
        ' handler, so the form must be constructed before it loads.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_e_deklaracje_wykazTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_e_deklaracje_wykonajTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()


    End Sub

    Private Sub FormEDeklaracje_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()
        ' The month list is bound in Laduj_dane first, so the period passed to the constructor can
        ' be matched by value.
        myComboBoxMiesiac.SelectedValue = id_okres
        Try
            ' Setting index 0 on an empty type list throws, and that exception is ignored, so the
            ' form still opens.
            myComboBoxTyp.SelectedIndex = 0
        Catch ex As Exception

        End Try
        Ustaw_przegladarke("")


    End Sub

    ''' <summary>
    ''' Replaces the page with a blank windows-1250 HTML page and disables print and export. A
    ''' previously prepared document can therefore never be printed or exported after the selection
    ''' changes.
    ''' </summary>
    Private Sub Ustaw_przegladarke(ByVal tekst As String)
        WebBrowser1.DocumentText = "<html><head>" &
                                    "<meta http-equiv=""Content-Language"" content=""pl"">" &
                                    "<meta http-equiv=""Content-Type"" content=""text/html; charset=windows-1250"">" &
                                    "</head><body>" &
                                    "<p><font face=""Arial"">" + tekst + "</font></p>" &
                                    "</body></html>"
        ToolStripButtonDrukuj.Enabled = False
        ToolStripButtonEksportuj.Enabled = False

    End Sub

    Private Sub Laduj_dane()
        Try
            ' This status message is cleared at the end of a successful load. On failure, the
            ' catch shows the exception instead.
            Funkcje.Message_Connecting()
            'Uprawnienia
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_e_deklaracje_wykazTableAdapter.Fill(Me.DataSetEDeklaracje.fk_e_deklaracje_wykaz)
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Without loaded data the form cannot prepare anything, so the prepare button stays
            ' off.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try
            If uprawnienia.przegladanie = True Then
                If myComboBoxTyp.SelectedIndex >= 0 Then
                    Dim nazwa_pliku_XML As String = My.Application.Info.DirectoryPath + "\E_deklaracje\" + myComboBoxTyp.Text + ".xml"
                    Dim nazwa_pliku_XSL As String = My.Application.Info.DirectoryPath + "\E_deklaracje\" + myComboBoxTyp.Text + ".xsl"
                    ' The processing instruction points at the local XSL file for the type. The
                    ' query receives it and returns it inside the document text, so the browser
                    ' renders the XML through that stylesheet.
                    Dim strona_stylow As String = String.Format("<?xml:stylesheet type=""text/xsl"" href=""{0}"" ?>", nazwa_pliku_XSL)

                    Dim original_content As String

                    Funkcje.Message_Connecting("Przygotowanie deklaracji. Proszę czekać ...")
                    Fk_e_deklaracje_wykonajTableAdapter.Fill(Me.DataSetEDeklaracje.fk_e_deklaracje_wykonaj, myComboBoxTyp.SelectedValue, id_okres_bilansowy, Val(myComboBoxMiesiac.SelectedValue), strona_stylow)
                    ' Only row 0 is read. If the query returns no rows, indexing throws and the
                    ' catch below reports the error.
                    original_content = DataSetEDeklaracje.fk_e_deklaracje_wykonaj(0).dane.ToString

                    Dim win1250 As System.Text.Encoding = System.Text.Encoding.GetEncoding("windows-1250")
                    Dim utf8 = System.Text.Encoding.GetEncoding("utf-8")
                    ' Przekonwertuj plik z Windows-1250 na UFT8
                    Dim win1250Bytes() As Byte = win1250.GetBytes(original_content)
                    ' GetBytes encodes the string in windows-1250, and Convert decodes those bytes
                    ' and re-encodes them as UTF-8. For example, a Polish "ą" takes one byte
                    ' before and two bytes after. Characters outside the code page are lost at
                    ' GetBytes.
                    Dim utf8Bytes() As Byte = utf8.Convert(win1250, utf8, win1250Bytes)
                    IO.File.WriteAllBytes(nazwa_pliku_XML, utf8Bytes) 'utf8  zawiera zdeserializowany XML

                    Dim win1250r As System.Text.Encoding = System.Text.Encoding.GetEncoding("windows-1250")
                    Dim utf8r = System.Text.Encoding.GetEncoding("utf-8")
                    ' Przekonwertuj plik z Windows-1250 na UFT8
                    Dim win1250rBytes() As Byte = win1250.GetBytes(Replace(original_content, strona_stylow, ""))
                    Dim utf8rBytes() As Byte = win1250r.Convert(win1250r, utf8r, win1250rBytes)
                    XmlDoc = utf8rBytes 'utf8rBytes  zawiera zdeserializowany XML
                    XmlFile = myComboBoxTyp.Text

                    ' The "preparing" message from above stays visible until DocumentCompleted
                    ' clears it.
                    WebBrowser1.Url = New Uri(nazwa_pliku_XML)
                    ToolStripButtonDrukuj.Enabled = True
                    ToolStripButtonEksportuj.Enabled = True
                Else
                    Funkcje.MessageBox_Komunikat("Nie wybrano żadnej deklaracji.")
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania deklaracji.")
            End If

        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem deklaracji !", ex)
        End Try

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Ends the status message started by the prepare handler once the page has rendered.
        Funkcje.Message_Clear()
    End Sub

    Private Sub FormRaportyReportingServices_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops any navigation still in progress before the form closes.
        WebBrowser1.Stop()
    End Sub

    Private Sub ToolStripButtonStronaGowna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonStronaGowna.Click
        Ustaw_przegladarke("")
    End Sub

    Private Sub ToolStripButtonDrukuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDrukuj.Click
        WebBrowser1.ShowPrintDialog()
    End Sub

    Private Sub ToolStripButtonEksportuj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonEksportuj.Click
        Dim SaveFileDialog1 As New SaveFileDialog()

        SaveFileDialog1.FileName = XmlFile
        ' The starting folder comes from a configuration key, and the file name defaults to the
        ' declaration type.
        SaveFileDialog1.InitialDirectory = Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("katalog_edeklaracji")
        SaveFileDialog1.DefaultExt = "XML"
        SaveFileDialog1.Filter = "Xml|*.xml|Wszystkie pliki|*.*"
        SaveFileDialog1.FilterIndex = 1
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim strFileName As String
            strFileName = SaveFileDialog1.FileName
            Try
                ' WriteAllBytes overwrites an existing file of the same name without asking.
                File.WriteAllBytes(strFileName, XmlDoc)
                Funkcje.MessageBox_Komunikat(String.Concat("Plik '", strFileName, "' został zapisany." + ControlChars.NewLine + ControlChars.NewLine +
                                            "Aby wydrukować lub podpisać i wysłać deklaracje należy otworzyć" + ControlChars.NewLine +
                                            "formularz interaktywny PDF  i wykonać import danych." + ControlChars.NewLine + ControlChars.NewLine +
                                            "Szczegóły dostępne są w dokumentacji VelveZo programu oraz na stronie" + ControlChars.NewLine + ControlChars.NewLine +
                                            "http://www.e-deklaracje.gov.pl"
                                            ))


            Catch Ex As Exception
                Funkcje.MessageBox_Error("Wystąpił problem z eksportem pliku XML!", Ex)
            End Try

        End If
    End Sub


    ''' <summary>
    ''' Any change of type or month invalidates the shown document, and the same holds for the month
    ''' list below.
    ''' </summary>
    Private Sub myComboBoxTyp_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles myComboBoxTyp.SelectedIndexChanged
        Ustaw_przegladarke("")
    End Sub

    Private Sub myComboBoxMiesiac_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles myComboBoxMiesiac.SelectedIndexChanged
        Ustaw_przegladarke("")
    End Sub
End Class
