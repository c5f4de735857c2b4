' Adds to the main MDI window of the bookkeeping program its message helpers, an exception dialog,
' the close confirmation and the handlers of its menu and toolbar items. The message helpers pass
' their arguments straight to Info, so other code can report status through the main form. Nearly
' every handler follows one of two patterns: a non-modal child window whose MdiParent is this
' form, or a modal dialog shown with ShowDialog and then disposed. The balance-year and month
' identifiers are read from Stan when the item is clicked and handed to the constructor, so each
' window gets the period selected at that moment. MDI openings bump m_ChildFormNumber, and the
' user manual window is kept as one reusable instance in oFormInstrukcjaObsługi.
Imports System.Deployment.Application
Imports System.Data.OleDb
Imports System.Data.Odbc

Imports SigmaReports
Imports SigmaReports.SMReportPrint
Imports SigmaReports.SMReportViewForm
Imports VelveZo.FormVelveZo
Imports VelveZo.Dekretacja
Imports VelveZo.Rozrachunki
Imports VelveZo.FormKarta


Partial Public Class FormVelveZo
    Inherits System.Windows.Forms.Form

#Region "Procedura - WyswietlKomunikat"
    ''' <summary>
    ''' Parameters declared without a type are Object, which compiles only with Option Strict Off.
    ''' The value goes to Info.Komunikat unchanged, so any type handling happens there.
    ''' </summary>
    Public Sub WyswietlKomunikat(tekst)
        Info.Komunikat(tekst)
    End Sub

    ''' <summary>
    ''' Works like the one-argument overload but also forwards czas. Both values are Object, and
    ''' Info.Komunikat decides how they are read.
    ''' </summary>
    Public Sub WyswietlKomunikat(tekst, czas)
        Info.Komunikat(tekst, czas)
    End Sub

    ''' <summary>
    ''' Calls the two-argument form of Info.Komunikat with an empty text and 0 for czas. What that
    ''' displays is decided by Info.Komunikat, not here.
    ''' </summary>
    Public Sub WyswietlKomunikat()
        Info.Komunikat("", 0)
    End Sub
#End Region

#Region "Procedura - WyswietlOstrzezenie"
    ''' <summary>
    ''' Warning counterpart of WyswietlKomunikat. It forwards the untyped value to Info.Ostrzezenie
    ''' without any check.
    ''' </summary>
    Public Sub WyswietlOstrzezenie(tekst)
        Info.Ostrzezenie(tekst)
    End Sub

    ''' <summary>
    ''' Two-argument warning overload. Unlike plain messages, warnings have no parameterless variant
    ''' in this file.
    ''' </summary>
    Public Sub WyswietlOstrzezenie(tekst, czas)
        Info.Ostrzezenie(tekst, czas)
    End Sub
#End Region


    ''' <summary>
    ''' Shows a plain MessageBox with four blocks, each followed by a blank line: the message, the
    ''' exception type name, the full ToString text and a fixed notice that the form will be closed.
    ''' The method only displays the text. Closing any form is left to the caller.
    ''' </summary>
    Public Sub WyswietlKomunikatBledu(ByVal ex As System.Exception)

        Dim Tekst As String = ""

        Try
            ' If ex is Nothing, this line throws and the Catch below shows its short fixed text
            ' instead.
            Tekst = Tekst & ex.Message.ToString & vbCrLf & vbCrLf
            Tekst = Tekst & ex.GetType.ToString & vbCrLf & vbCrLf
            ' Exception.ToString already holds the type, message, inner exceptions and stack
            ' trace, so the box can be long. The first two blocks put the most readable parts at
            ' the top.
            Tekst = Tekst & ex.ToString & vbCrLf & vbCrLf
            Tekst = Tekst & "Formularz zostanie zamknięty! " & vbCrLf & vbCrLf

            MessageBox.Show(Tekst)

        Catch ex_2 As Exception
            ' Fallback for any failure while the full text is built or shown. It keeps the error
            ' report from throwing a second exception into the caller.
            MessageBox.Show("ERROR !!!")
        End Try

    End Sub


#Region "DOKUMENTY"

    ''' <summary>
    ''' Handles both the menu item and ToolStripButton1. The list opens with journal type Dokumenty
    ''' for the balance year and month held in Stan at the click; those values are read only once,
    ''' when the constructor is called.
    ''' </summary>
    Private Sub DokumentyKsiegoweToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DokumentyKsiegoweToolStripMenuItem.Click, ToolStripButton1.Click

        Dim ChildForm As New FormDokumentyWykaz(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypDziennika.Dokumenty)

        ' MdiParent must be set before Show so the window opens inside the main window's client
        ' area and not as a separate top-level form.
        ChildForm.MdiParent = Me

        ' Each opening counts once. No existing window is looked up, so a repeated click opens and
        ' counts a second, independent list.
        m_ChildFormNumber += 1

        ' Sets the normal, non-maximized state before the window is first shown.
        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

    Private Sub DokumentyKorektBOToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DokumentyKorektBOToolStripMenuItem.Click

        ' Same list form as the plain documents handler. Only the third argument differs: KorektyBO
        ' here, Dokumenty there.
        Dim ChildForm As New FormDokumentyWykaz(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypDziennika.KorektyBO)

        ChildForm.MdiParent = Me

        ' Both document lists share m_ChildFormNumber with every other MDI child opened in this
        ' file.
        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DEFINICJE"

    ' ==========================================================================================================

    Private Sub KontaKsiegoweToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontaKsiegoweToolStripMenuItem.Click, ToolStripButton2.Click

        ' Gets only the balance year plus the option FormKontaWykaz.LadowanieDanych.Tak. The
        ' account list has no month argument, unlike most windows here.
        Dim ChildForm As New FormKontaWykaz(Stan.id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Tak)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

    ''' <summary>
    ''' Runs for every close of the main form, whether it comes from Me.Close in the Exit item or
    ''' from the title bar. CloseReason is not checked, so the question is asked in every case.
    ''' </summary>
    Private Sub FormVelveZo_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Clears Cancel before asking, so the outcome here rests on the answer alone, whatever
        ' value the event arrived with.
        e.Cancel = False

        ' Any result other than Yes, including dismissing the question box, cancels the close and
        ' keeps the program running.
        If Funkcje.MessageBox_Pytanie("Zakończyć działanie programu ? ") <> DialogResult.Yes Then
            e.Cancel = True
        End If

    End Sub

#Region "HELP ... WYJSCIE"


    ''' <summary>
    ''' The close goes through FormClosing above, so Exit asks for the same confirmation as the
    ''' window's close button.
    ''' </summary>
    Private Sub WyjścieToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WyjścieToolStripMenuItem.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Modal: the about box blocks the main window until it closes. A form shown with ShowDialog is
    ''' only hidden when closed, not disposed, which is why Dispose is called explicitly.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        Dim About As New FormOProgramie

        About.ShowDialog()
        About.Dispose()

    End Sub

    ''' <summary>
    ''' Keeps at most one manual window alive through oFormInstrukcjaObsługi, shared by the Help
    ''' menu and its toolbar button. The window is top-level, not an MDI child, and is not counted
    ''' in m_ChildFormNumber.
    ''' </summary>
    Private Sub IndexToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IndexToolStripMenuItem.Click, HelpToolStripButton.Click

        ' First use: no instance exists yet, so one is created and shown. The PDF path is the
        ' application folder joined with a fixed file name.
        If oFormInstrukcjaObsługi Is Nothing Then
            oFormInstrukcjaObsługi = New FormWebBrowser(My.Application.Info.DirectoryPath & "\" & "VelveZo Instrukcja uzytkownika.pdf", "")
            oFormInstrukcjaObsługi.Show()
        ElseIf oFormInstrukcjaObsługi.IsDisposed = True Then
            ' A non-modal form is disposed when the user closes it, so a closed manual must be
            ' rebuilt. Calling Show on the disposed instance would throw.
            oFormInstrukcjaObsługi = New FormWebBrowser(My.Application.Info.DirectoryPath & "\" & "VelveZo Instrukcja uzytkownika.pdf", "")
            oFormInstrukcjaObsługi.Show()
        Else
            ' Still alive: Show makes it visible if it was hidden, and Activate moves focus to it,
            ' so a second click does not open a duplicate.
            oFormInstrukcjaObsługi.Show()
            oFormInstrukcjaObsługi.Activate()
        End If


    End Sub

#End Region

#Region "DZIENNIK DOKUMENTOW"

    Private Sub DziennikiDokumentowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DziennikiDokumentowToolStripMenuItem.Click

        ' The second argument is Dokumenty here and KorektyBO in the corrections handler below; the
        ' rest of the call is identical.
        Dim ChildForm As New FormDziennikiWykaz(Stan.id_okres_bilansowy, Stale.TypDziennika.Dokumenty)
        ' Becomes an MDI child like the document lists, so it is arranged and closed together with
        ' the main window.
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "KOREKTY"

    ''' <summary>
    ''' Corrections journal list. Each click opens a separate window, so a Dokumenty list and a
    ''' KorektyBO list can be open side by side.
    ''' </summary>
    Private Sub DziennikiKorektBOToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DziennikiKorektBOToolStripMenuItem.Click

        Dim ChildForm As New FormDziennikiWykaz(Stan.id_okres_bilansowy, Stale.TypDziennika.KorektyBO)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DEKRETOWANIE --> ZAPISY"
    ' =====================================================================================================
    ' DEKRETOWANIE --> ZAPISY

    Private Sub AutomatyczneDekretowanieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutomatyczneDekretowanieToolStripMenuItem.Click

        ' Automatic posting window for the current year and month. No existing instance is reused,
        ' so several posting windows can be open at once.
        Dim ChildForm As New FormDekretowanie(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DEKRETOWANIE --> WYCIAGI"
    ' =====================================================================================================
    ' DEKRETOWANIE --> WYCIAGI BANKOWE

    Private Sub AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem.Click, ToolStripButton7.Click

        ' Bank-statement posting, also reached from ToolStripButton7. It gets the same two period
        ' identifiers as the general posting window above.
        Dim ChildForm As New FormDekretowanieWyciagow(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE DZIENNIKOW"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE DZIENNIKOW

    Private Sub ZestawienieDziennikówToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieDziennikówToolStripMenuItem.Click

        ' The report windows from here on follow the same MDI pattern and differ only in their
        ' form class. Each receives the balance year and month current at the click.
        Dim ChildForm As New FormWydrukZestawienieDziennikow(Stan.id_okres_bilansowy, Stan.id_okres)


        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE DEKRETOW"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE DEKRETOW

    Private Sub ZestawienieDekretowZDziennikowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieDekretowZDziennikowToolStripMenuItem.Click

        ' Decree summary report. A change to the period arguments here affects only this report,
        ' since each report has its own handler.
        Dim ChildForm As New FormWydrukZestawienieDekretowZDziennikow(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> WYSZUKIWANIE POZYCJI KSIEGOWYCH"
    ' =====================================================================================================
    ' PRINT --> WYSZUKIWANIE POZYCJI KSIEGOWYCH POZYCJI

    Private Sub WyszukiwaniePozycjiKsiegowychToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WyszukiwaniePozycjiKsiegowychToolStripMenuItem.Click, ToolStripButton9.Click

        ' Search window for bookkeeping items, shared with ToolStripButton9. It opens non-modally,
        ' so the user can keep searching while other windows stay open.
        Dim ChildForm As New FormWydrukWyszukiwaniePozycjiKsiegowych(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE SALD I OBROTOW"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE SALD I OBROTOW


    Private Sub ZestawienieSaldIObrotowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieSaldIObrotówToolStripMenuItem.Click

        ' The balance-and-turnover statements each use their own form class. The plain, reverse,
        ' opening-balance and combined variants therefore have separate handlers below.
        Dim ChildForm As New FormWydrukZestawienieSaldObrotow(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE BILANSU OTWARCIA"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE BILANSU OTWARCIA

    Private Sub ZestawienieBilansuOtwarciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieBilansuOtwarciaToolStripMenuItem.Click

        ' Opening-balance summary. It receives the month identifier as well, even though its
        ' subject is the opening balance.
        Dim ChildForm As New FormWydrukZestawienieBilansuOtwarcia(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE OBROTOW I BILANSU OTWARCIA"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE OBROTOW I BILANSU OTWARCIA

    Private Sub ZestawienieObrotowIBilansuOtwarciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem.Click

        ' Combination of turnover and opening balance. It is a separate form, not an option of the
        ' opening-balance report above.
        Dim ChildForm As New FormWydrukZestawienieObrotowIBilansuOtwarcia(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE OBROTOW, SALD I BILANSU OTWARCIA"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE OBROTOW SALD I BILANSU OTWARCIA

    Private Sub ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem.Click

        ' Combined turnover, balance and opening-balance summary. It follows the same constructor
        ' signature as the other statements.
        Dim ChildForm As New FormWydrukZestawienieObrotowSaldIBilansuOtwarcia(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE PLANU KONT"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE PLANU KONT

    Private Sub ZestawieniePlanuKontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawieniePlanuKontToolStripMenuItem.Click

        ' The chart-of-accounts listing receives the month as well. The accounts window in the
        ' definitions menu gets the year only.
        Dim ChildForm As New FormWydrukZestawieniePlanuKont(Stan.id_okres_bilansowy, Stan.id_okres)


        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE SALD I OBROTOW ODWROTNE"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE SALD I OBROTOW ODWROTNE


    Private Sub ZestawienieSaldIObrotówodwrotneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieSaldIObrotówodwrotneToolStripMenuItem.Click

        ' The reverse variant has its own form class, not a flag on the balance-and-turnover form,
        ' so changes to one report do not carry over to the other.
        Dim ChildForm As New FormWydrukZestawienieSaldObrotowOdwrotne(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> RAPORT KASOWY"
    ' =====================================================================================================
    ' PRINT --> RAPORT KASOWY

    Private Sub RaportKasowyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RaportKasowyToolStripMenuItem.Click

        ' Cash report from an account. It is opened non-modally with the same two period
        ' identifiers as the other reports.
        Dim ChildForm As New FormWydrukRaportKasowyZKonta(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE SALD"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE SALD

    Private Sub ZestawienieSaldToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZestawienieSaldToolStripMenuItem.Click

        ' Balance-only summary. It is kept separate from the balance-and-turnover statement and
        ' its reverse variant.
        Dim ChildForm As New FormWydrukZestawienieSald(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DEKRETOWANIE --> OKRES"
    ' =====================================================================================================
    ' DEKRETOWANIE --> OKRES

    Private Sub OtworzNowyMiesiacToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtworzNowyMiesiacToolStripMenuItem.Click

        ' Period maintenance dialogs are modal, so the rest of the program is blocked until the
        ' dialog closes, and each dialog is disposed right after. Opening a month passes both the
        ' year identifier and its name.
        Dim OkresNowy As New FormOkresNowy(Stan.id_okres_bilansowy, Stan.nazwa_okresu_bilansowego)
        OkresNowy.ShowDialog()
        OkresNowy.Dispose()

    End Sub

    Private Sub ZamknijMiesiacToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZamknijMiesiacToolStripMenuItem.Click

        ' Closing a month receives only the year identifier. Stan.id_okres is not passed to this
        ' dialog.
        Dim OkresZamkniety As New FormOkresZamknij(Stan.id_okres_bilansowy)
        OkresZamkniety.ShowDialog()
        OkresZamkniety.Dispose()

    End Sub

    Private Sub CofnijZamkniecieMiesiacaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CofnijZamkniecieMiesiacaToolStripMenuItem.Click

        ' Reopening a closed month takes the same single argument as the close dialog.
        Dim OkresOtworz As New FormOkresOtworz(Stan.id_okres_bilansowy)
        OkresOtworz.ShowDialog()
        OkresOtworz.Dispose()

    End Sub

    Private Sub UsunMiesiacToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsunMiesiacToolStripMenuItem.Click

        ' Month deletion gets only the year identifier. Like the other period dialogs, it blocks
        ' the main window while open.
        Dim OkresDelete As New FormOkresUsun(Stan.id_okres_bilansowy)
        OkresDelete.ShowDialog()
        OkresDelete.Dispose()

    End Sub

    Private Sub NowyRokBilansowyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NowyRokBilansowyToolStripMenuItem.Click

        ' The only period dialog built without Stan values, so it does not depend on a year
        ' already being selected.
        Dim BilansoweNow As New FormOkresBilansowyNowy


        BilansoweNow.ShowDialog()
        BilansoweNow.Dispose()

    End Sub

    Private Sub UsunRokBilansowyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsunRokBilansowyToolStripMenuItem.Click

        ' Year deletion passes the identifier and name of the year currently in Stan, the same
        ' pair that month opening uses.
        Dim BilansoweDelete As New FormOkresBilansowyUsun(Stan.id_okres_bilansowy, Stan.nazwa_okresu_bilansowego)
        BilansoweDelete.ShowDialog()
        BilansoweDelete.Dispose()

    End Sub

#End Region

#Region "TRANSAKCJE --> WYKAZ TRANSAKCJI NIEROZLICZONYCH"
    ' =====================================================================================================
    ' TRANSAKCJE --> WYKAZ TRANSAKCJI NIEROZLICZONYCH
    Private Sub TransakcjeNierozliczoneToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TransakcjeNierozliczoneToolStripMenuItem.Click, ToolStripButton5.Click

        ' Unsettled-transactions list, also on ToolStripButton5. Each opening gives an independent
        ' window for the period current at the click.
        Dim ChildForm As New FormRozrachunkiWykazNierozliczonych(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "TRANSAKCJE --> ZESTAWIENIE TRANSAKCJI NIEROZLICZONYCH"
    ' =====================================================================================================
    ' TRANSAKCJE --> ZESTAWIENIE TRANSAKCJI NIEROZLICZONYCH

    Private Sub ZestawienieTransakcjiNierozliczonychToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZestawienieTransakcjiNierozliczonychToolStripMenuItem.Click

        ' Printed summary of unsettled transactions. It is a different form from the interactive
        ' list above but takes the same two arguments.
        Dim ChildForm As New FormWydrukZestawienieTransakcjiNierozliczonych(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "TRANSAKCJE --> STRUKTURA NALEZNOSCI I ZOBOWIAZAN"
    ' =====================================================================================================
    ' TRANSAKCJE --> STRUKTURA NALEZNOSCI I ZOBOWIAZAN

    Private Sub StrukturaNaleznosciIZobowiazanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StrukturaNaleznosciIZobowiazanToolStripMenuItem.Click

        ' Structure of receivables and payables for the current year and month, opened as a
        ' non-modal MDI child.
        Dim ChildForm As New FormWydrukStrukturaNaleznosciZobowiazan(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DRUKI --> POTWIERDZENIA SALD"
    ' =====================================================================================================
    ' DRUKI --> POTWIERDZENIA SALD

    Private Sub PotwierdzeniaSaldToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PotwierdzeniaSaldToolStripMenuItem.Click

        ' Balance confirmation printouts for the period current in Stan.
        Dim ChildForm As New FormWydrukPotwierdzeniaSald(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

    Private Sub PotwierdzeniaSaldZerowychToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PotwierdzeniaSaldZerowychToolStripMenuItem.Click

        ' Zero-balance confirmations use a separate form class from the ordinary confirmations
        ' above, with the same two period arguments.
        Dim ChildForm As New FormWydrukPotwierdzeniaSaldZerowych(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DRUKI --> WEZWANIA DO ZAPLATY"
    ' =====================================================================================================
    ' DRUKI --> WEZWANIA DO ZAPLATY

    Private Sub WezwaniaDoZaplatyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WezwaniaDoZaplatyToolStripMenuItem.Click

        ' Payment-demand printouts. They follow the same MDI pattern as the balance confirmations.
        Dim ChildForm As New FormWydrukWezwanDoZaplaty(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "TRANSAKCJE --> WYKAZ TRANSAKCJI ROZLICZONYCH"
    ' =====================================================================================================
    ' TRANSAKCJE --> WYKAZ TRANSAKCJI ROZLICZONYCH

    Private Sub TransakcjeRozliczoneToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TransakcjeRozliczoneToolStripMenuItem.Click

        ' The settled-transactions list gets only the balance year, while the unsettled list also
        ' gets the month.
        Dim ChildForm As New FormRozrachunkiWykazRozliczonych(Stan.id_okres_bilansowy)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()


    End Sub

#End Region

#Region "TRANSAKCJE --> WYKAZ FAKTUR DO ZAPLATY"
    ' =====================================================================================================
    ' TRANSAKCJE --> WYKAZ FAKTUR DO ZAPLATY
    Private Sub FakturyDoZaplatyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FakturyDoZaplatyToolStripMenuItem.Click, ToolStripButton6.Click

        ' Unlike the other transaction windows, this one is modal and disposed on return. It is
        ' shared with ToolStripButton6 and receives only the balance year.
        Dim TransakcjeDoPrzelewow As New FormRozrachunkiTransakcjeDoPrzelewow(Stan.id_okres_bilansowy)

        TransakcjeDoPrzelewow.ShowDialog()
        TransakcjeDoPrzelewow.Dispose()

    End Sub

#End Region

#Region "REJESTRY VAT --> WYKAZ REJESTROW "
    ' =====================================================================================================
    ' REJESTRY VAT --> WYKAZ REJESTROW

    Private Sub WykazRejestryZakupuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WykazRejestryZakupuToolStripMenuItem.Click

        ' In the VAT handlers the second form argument is Dokumenty_zakupu for the purchase
        ' (Zakupu) menu item and Dokumenty_sprzedazy for the sales (Sprzedaży) item. Keep these
        ' pairs matched when adding items.
        Dim ChildForm As New FormRejestryVatWykaz(Stan.id_okres_bilansowy, Stale.TypRejestru.Dokumenty_zakupu)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

    ''' <summary>
    ''' Sales register list. It uses the same form class as purchases, so any change to
    ''' FormRejestryVatWykaz affects both menu items.
    ''' </summary>
    Private Sub WykazRejestrySprzedażyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WykazRejestrySprzedażyToolStripMenuItem.Click

        Dim ChildForm As New FormRejestryVatWykaz(Stan.id_okres_bilansowy, Stale.TypRejestru.Dokumenty_sprzedazy)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "REJESTY VAT --> DOKUMENTY I FAKTURY"
    ' =====================================================================================================
    ' REJESTY VAT --> DOKUMENTY I FAKTURY

    Private Sub RejestryVATZakupuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RejestryVATZakupuToolStripMenuItem.Click, ToolStripButton3.Click

        ' Same pairing as the register lists: Dokumenty_zakupu with the purchase item and its
        ' toolbar button, Dokumenty_sprzedazy with the sales item.
        Dim ChildForm As New FormRejestryVatFakturyWykaz(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_zakupu)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

    ''' <summary>
    ''' Sales documents window, shared with ToolStripButton4. Like the purchase window, it takes
    ''' year, month and register type.
    ''' </summary>
    Private Sub RejestryVATSprzedażyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RejestryVATSprzedażyToolStripMenuItem.Click, ToolStripButton4.Click

        Dim ChildForm As New FormRejestryVatFakturyWykaz(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_sprzedazy)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()


    End Sub

#End Region

#Region "REJESTY VAT --> ZESTAWIENIE REJESTROW"
    ' =====================================================================================================
    ' REJESTY VAT --> ZESTAWIENIE REJESTROW VAT

    Private Sub ZestawienieRejestrowVATZakupuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieRejestrowVATZakupuToolStripMenuItem.Click

        ' Dokumenty_zakupu is passed for the purchase item, and the sales handler below passes
        ' Dokumenty_sprzedazy to the same form.
        Dim ChildForm As New FormWydrukZestawienieRejestrowVat(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_zakupu)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()


    End Sub

    ''' <summary>
    ''' Sales counterpart of the VAT register summary. Only the register type differs from the
    ''' purchase handler.
    ''' </summary>
    Private Sub ZestawienieRejestrowVATSprzedazyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieRejestrowVATSprzedazyToolStripMenuItem.Click

        Dim ChildForm As New FormWydrukZestawienieRejestrowVat(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_sprzedazy)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()


    End Sub

#End Region

#Region "REJESTY VAT --> ZESTAWIENIA Z SUM REJESTROW VAT"
    ' =====================================================================================================
    ' REJESTY VAT --> ZESTAWIENIE SUM REJESTROW VAT

    Private Sub ZestawienieSumRejestrowVATZakupuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieSumRejestrowVATZakupuToolStripMenuItem.Click

        ' Dokumenty_zakupu for purchase and Dokumenty_sprzedazy for sales, following the same
        ' pairing as the other VAT windows.
        Dim ChildForm As New FormWydrukZestawienieSumRejestrowVat(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_zakupu)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

    ''' <summary>
    ''' Sales counterpart of the VAT sums summary. A change in the purchase handler's constructor
    ''' call must be mirrored here.
    ''' </summary>
    Private Sub ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem.Click

        Dim ChildForm As New FormWydrukZestawienieSumRejestrowVat(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_sprzedazy)
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DOSTĘP DO RAPORTÓW NA SERWERZE INTERNETOWYM"
    ' =====================================================================================================
    ' SERWER RAPORTOW

    Private Sub SerwerRaportowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SerwerRaportowToolStripMenuItem.Click

        ' The report server address is looked up under the configuration key serwer_raportow when
        ' the item is clicked. The second argument is a fixed notice text for the browser form.
        ' Unlike the manual, each click opens a new browser as an MDI child.
        Dim ChildForm As New FormWebBrowser(Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("serwer_raportow"), "W konfiguracji programu nie określono lokalizacji serwera raportów.")
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()
    End Sub

#End Region


#Region "RACHUNEK ZYSKOW I STRAT KALKULACYJNY"

    Private Sub RachunekZyskowIStratKalkulacyjnyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RachunekZyskowIStratKalkulacyjnyToolStripMenuItem.Click

        ' Financial statement windows take the same year and month pair as the other reports and
        ' open as MDI children.
        Dim ChildForm As New FormWydrukSprawozdanieRzsk(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "RACHUNEK ZYSKOW I STRAT PORÓWNAWCZY"

    Private Sub RachunekZyskowIStratPorownawczyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RachunekZyskowIStratPorownawczyToolStripMenuItem.Click

        ' Comparative profit-and-loss statement. It is a separate form class from the calculation
        ' variant above.
        Dim ChildForm As New FormWydrukSprawozdanieRzsp(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "BILANS"

    Private Sub BilansToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BilansToolStripMenuItem.Click

        ' Balance sheet report for the current year and month.
        Dim ChildForm As New FormWydrukSprawozdanieBilans(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "BACKUP BAZY ... UTILITIES COMPACT ... BAZA DANYCH "
    ' =====================================================================================================
    ' BACKUP BAZY DANYCH 

    Private Sub BackupBazyDanychToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BackupBazyDanychToolStripMenuItem.Click

        ' Backup opens as an MDI child without period arguments, so it does not depend on the
        ' selected year or month.
        Dim ChildForm As New FormBackup()

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

    Private Sub BazyDanychToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BazyDanychToolStripMenuItem.Click

        ' Modal, unlike the backup window next to it, and disposed once closed.
        Dim ChildForm As New FormDekretowanieBazy

        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub


#End Region

#Region "DEKRETACJA BAZ W PROGRAMIE FKD 5.2"
    ' =====================================================================================================
    ' DEKRETACJA BAZY 

    Private Sub PoleceniaKsiegowaniaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PoleceniaKsiegowaniaToolStripMenuItem.Click

        ' These posting forms are reused across several submenus. The place type, Faktury in this
        ' group, is the only difference, and each item of one group passes the same value.
        Dim ChildForm As New FormDekretowaniePoleceniaKsiegowania(Stale.TypMiejsca.Faktury)


        ' ShowDialog blocks this handler until the form closes, so Dispose runs only afterwards
        ' and frees the form and its controls.
        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    Private Sub MiejscaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MiejscaToolStripMenuItem.Click

        ' Place-type Faktury version of the Miejsca form. It is modal, like every
        ' posting-definition form in this region.
        Dim ChildForm As New FormDekretowanieMiejsca(Stale.TypMiejsca.Faktury)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    Private Sub OperacjeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OperacjeToolStripMenuItem.Click

        ' Operations form for the Faktury group. It follows the same modal show-then-dispose
        ' sequence as the group's other items.
        Dim ChildForm As New FormDekretowanieOperacje(Stale.TypMiejsca.Faktury)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    Private Sub WzorceKsiegowanToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles WzorceKsiegowanToolStripMenuItem.Click

        ' Posting templates for the Faktury group.
        Dim ChildForm As New FormDekretowanieWzorceKsiegowan(Stale.TypMiejsca.Faktury)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    Private Sub PoleceniaKsiegowaniaToolStripMenuItem_Place_Click(sender As Object, e As EventArgs) Handles PoleceniaKsiegowaniaToolStripMenuItem1.Click

        ' Same form as the first group, with Place for this group.
        Dim ChildForm As New FormDekretowaniePoleceniaKsiegowania(Stale.TypMiejsca.Place)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    ''' <summary>
    ''' Wired to KartyToolStripMenuItem despite the method name; it opens the Miejsca form with
    ''' Place.
    ''' </summary>
    Private Sub WyplatyToolStripMenuItem_Place_Click(sender As Object, e As EventArgs) Handles KartyToolStripMenuItem.Click

        Dim ChildForm As New FormDekretowanieMiejsca(Stale.TypMiejsca.Place)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    ''' <summary>
    ''' The Place group has three items: posting orders, the Miejsca form wired to
    ''' KartyToolStripMenuItem, and these posting templates.
    ''' </summary>
    Private Sub WzorceKsiegowanToolStripMenuItem_Place_Click(sender As Object, e As EventArgs) Handles WzorceKsiegowanToolStripMenuItem1.Click

        Dim ChildForm As New FormDekretowanieWzorceKsiegowan(Stale.TypMiejsca.Place)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    Private Sub KsiegiInwentarzoweToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KsiegiInwentarzoweToolStripMenuItem.Click

        ' Group value Srt is shared by this item and the next two.
        Dim ChildForm As New FormDekretowanieMiejsca(Stale.TypMiejsca.Srt)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    ''' <summary>
    ''' Posting templates for the Srt group. The form class is the one used by the Faktury and Place
    ''' groups.
    ''' </summary>
    Private Sub WzorceKsiegowanToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles WzorceKsiegowanToolStripMenuItem3.Click

        Dim ChildForm As New FormDekretowanieWzorceKsiegowan(Stale.TypMiejsca.Srt)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    ''' <summary>
    ''' Posting orders for the Srt group, modal and disposed on return.
    ''' </summary>
    Private Sub PoleceniaKsiegowaniaToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles PoleceniaKsiegowaniaToolStripMenuItem3.Click

        Dim ChildForm As New FormDekretowaniePoleceniaKsiegowania(Stale.TypMiejsca.Srt)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

    Private Sub AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem.Click

        ' This item passes DosAd, a value used by no other item here.
        Dim ChildForm As New FormDekretowanieMiejsca(Stale.TypMiejsca.DosAd)


        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub


#End Region

#Region "DANE_FIRMY"
    ' =====================================================================================================
    ' TABELA --> DANE FIRMY

    Private Sub DaneFirmyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DaneFirmyToolStripMenuItem.Click

        ' The same configuration form serves both company data and program settings, and the Opcje
        ' value selects which one it opens. It is modal and disposed after closing.
        Dim ChildForm As New FormKonfiguracja(FormKonfiguracja.Opcje.DaneFirmy)

        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

#End Region

#Region "KONFIGURACJA PROGRAMU"
    ' =====================================================================================================
    ' TABELA --> KONFIGURACJA

    Private Sub KonfiguracjaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KonfiguracjaToolStripMenuItem.Click

        ' Program settings variant of FormKonfiguracja. A new instance is built on each click, so
        ' values are shown as they are when the form opens.
        Dim ChildForm As New FormKonfiguracja(FormKonfiguracja.Opcje.DaneKonfiguracyjne)

        ChildForm.ShowDialog()
        ChildForm.Dispose()

    End Sub

#End Region

#Region "DEKLARACJA PIT-5"

    Private Sub DeklaracjaPIT5ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeklaracjaPIT5ToolStripMenuItem.Click

        ' PIT-5 declaration printout for the current year and month.
        Dim ChildForm As New FormWydrukSprawozdaniePit5(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "DEKLARACJA PIT-5L"

    Private Sub DeklaracjaPIT5LToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeklaracjaPIT5LToolStripMenuItem.Click

        ' PIT-5L declaration. It has its own form class, separate from PIT-5, with the same two
        ' arguments.
        Dim ChildForm As New FormWydrukSprawozdaniePit5L(Stan.id_okres_bilansowy, Stan.id_okres)

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "ROZRACHUNKI --> OPROCENTOWANIE ODSETEK"
    ' =====================================================================================================
    ' ROZRACHUNKI --> OPROCENTOWANIE ODSETEK

    Private Sub OprocentowanieOdsetekToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OprocentowanieOdsetekToolStripMenuItem.Click

        ' The interest-rate window is built with no arguments, so it does not depend on the
        ' selected period. It is still an MDI child.
        Dim ChildForm As New FormRozrachunkiOprocentowanie

        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub
#End Region

#Region "DRUKI --> NOTY ODSETKOWE"

    Private Sub NotyOdsetkoweToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NotyOdsetkoweToolStripMenuItem.Click

        ' Interest notes printout for the period current in Stan.
        Dim ChildForm As New FormWydrukNotyOdsetkoweRozliczone(Stan.id_okres_bilansowy, Stan.id_okres)


        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()


    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE FAKTUR ZAKUPU"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE FAKTUR

    Private Sub ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem.Click

        ' Dokumenty_zakupu is passed for the purchase-invoice item, and the sales handler below
        ' passes Dokumenty_sprzedazy to the same form.
        Dim ChildForm As New FormWydrukZestawienieFakturWgKontrahentow(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_zakupu)


        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "PRINT --> ZESTAWIENIE FAKTUR SPRZEDAZY"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE FAKTUR

    Private Sub ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem.Click

        ' Sales variant of the invoice summary by counterparty. It shares
        ' FormWydrukZestawienieFakturWgKontrahentow with the purchase handler.
        Dim ChildForm As New FormWydrukZestawienieFakturWgKontrahentow(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_sprzedazy)


        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

#Region "ZESTAWIENIE FAKTUR WG DZIENNIKOW"
    ' =====================================================================================================
    ' PRINT --> ZESTAWIENIE FAKTUR

    Private Sub ZestawienieFakturZakupuWgDziennikówToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieFakturZakupuWgDziennikówToolStripMenuItem.Click

        ' Only the purchase variant, Dokumenty_zakupu, is opened from this region.
        Dim ChildForm As New FormWydrukZestawienieFakturWgDziennikow(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypRejestru.Dokumenty_zakupu)


        ' Like the other report windows, it is counted and opened at normal size inside the main
        ' window.
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1

        ChildForm.WindowState = FormWindowState.Normal
        ChildForm.Show()

    End Sub

#End Region

End Class
