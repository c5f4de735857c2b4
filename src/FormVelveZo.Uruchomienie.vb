' Main MDI window of the application: startup logic runs in the Load handler, which walks through
' choosing a configuration, connecting to the database, logging in, checking versions and choosing
' a balance period, and closes the form if any step is cancelled or fails. The header labels for
' server, database and period are filled from shared database and period state. Child windows are
' attached through DodajChildForm so they open inside this window.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports VelveZo.EwidencjaAnalityczna
Imports VelveZo.Formularze
Imports VelveZo.Zakup

Partial Public Class FormVelveZo
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem.Click

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Closes every window currently hosted as an MDI child of this form.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Each failure or cancel sets Anulowano instead of returning early, so the dialogs are still
    ''' disposed at the end before the form closes itself.
    ''' </summary>
    Private Sub FormVelveZo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FormaLogin As New FormLogin
        Dim FormaBazy As FormBazy
        Dim oknoOkresy As New FormOkresWybor

        Dim DRes As DialogResult
        Dim Anulowano As Boolean


        ' DRes starts as OK so that, with exactly one configuration, the check below passes
        ' without showing the database choice dialog.
        DRes = Windows.Forms.DialogResult.OK
        Anulowano = False

        ' Stored in shared state before any dialog opens.
        Stan.oMdiForm = Me
        Text = String.Format("{0} wersja {1}", My.Application.Info.Title, sWersjaProgramu)
        oKolekcjaKonfiguracji = oKonfiguracja.LadujKolekcjeKonfiguracjiZPlikuXML()

        ' An empty configuration collection is treated as a failed read of the configuration file.
        If oKolekcjaKonfiguracji.Count > 0 Then
            If oKolekcjaKonfiguracji.Count = 1 Then
                ' The collection is indexed from 1 here.
                oKonfiguracja = oKolekcjaKonfiguracji(1)
            Else
                'wybór konfiguracji
                FormaBazy = New FormBazy(oKonfiguracja.PodajListeBazDanych(oKolekcjaKonfiguracji))
                DRes = FormaBazy.ShowDialog
                ' The dialog's index is shifted by one to match the collection; for example,
                ' choosing the first entry (indeks 0) selects oKolekcjaKonfiguracji(1).
                If DRes = Windows.Forms.DialogResult.OK Then oKonfiguracja = oKolekcjaKonfiguracji(FormaBazy.indeks + 1)
                FormaBazy.Dispose()
            End If

            If DRes = Windows.Forms.DialogResult.OK Then

                ' The configuration must be loaded before the connection object is taken and
                ' before the header shows server and database names, since all three read from
                ' oBazaDanych.
                oBazaDanych.LadujKonfiguracje(oKonfiguracja)
                SQL.Connection = oBazaDanych.ConnectionObject()
                WyswietlSerwer()
                WyswietlBaze()

                ' Login is shown only after the connection is set, and cancelling it ends startup.
                DRes = FormaLogin.ShowDialog
                If DRes = Windows.Forms.DialogResult.OK Then

                    If oBazaDanych.CzyBazaJestDostepna Then
                        WyswietlKomunikat("", 0)
                        Info.Komunikat("", 0)

                        Dim nWersjaBazy As Integer
                        Dim nWymaganaWersjaBazy As Integer
                        nWersjaBazy = oBazaDanych.WartoscKluczaTabeliKonfiguracja("wersja_bazy_danych")
                        nWymaganaWersjaBazy = oBazaDanych.WartoscKluczaTabeliKonfiguracja("wymagana_wersja_velvezo")

                        ' All three conditions must hold: the program meets the version the
                        ' database requires, and the database and its procedures meet the versions
                        ' the program requires.
                        If nWersjaProgramu >= oBazaDanych.nWymaganaWersjaProgramu And _
                           oBazaDanych.nWersjaBazyDanych >= nWymaganaWersjaBazyDanych And _
                           oBazaDanych.nWersjaProcedur >= nWymaganaWersjaProcedurBazyDanych Then

                            'OK


                            If oBazaDanych.CzyBazaZawieraOkresBilansowy() = False Then
                                ' Without any balance period the user is offered to create one;
                                ' cancelling that dialog ends startup.
                                Dim FormaOkresBilansowyNowy As New FormOkresBilansowyNowy
                                DRes = FormaOkresBilansowyNowy.ShowDialog
                                FormaOkresBilansowyNowy.Dispose()

                                Anulowano = Not (DRes = Windows.Forms.DialogResult.OK)
                            End If


                            If Anulowano = False Then

                                ' Checked again after the creation dialog, so a database still
                                ' without a period shows a message and closes the form.
                                If oBazaDanych.CzyBazaZawieraOkresBilansowy Then
                                    ' Toolbar and menu are enabled only once a period exists, just
                                    ' before the period choice dialog.
                                    ToolStrip.Enabled = True
                                    MenuStrip.Enabled = True
                                    DRes = oknoOkresy.ShowDialog
                                    If DRes <> Windows.Forms.DialogResult.OK Then
                                        Anulowano = True
                                    End If
                                Else
                                    Anulowano = True
                                    Funkcje.MessageBox_Komunikat("Brak okresów bilansowych !")
                                End If
                            End If
                        Else
                            'BŁĄD !
                            Anulowano = True
                            ' The message lists only the parts whose version check failed, each as
                            ' current and required value.
                            Dim msg As String = "Brak zgodności wersji programu i wersji bazy danych !" + vbCrLf + vbCrLf
                            If nWersjaProgramu < oBazaDanych.nWymaganaWersjaProgramu Then
                                msg = msg + $"Bieżąca wersja programu:  {sWersjaProgramu}" + vbCrLf
                                msg = msg + $"Wymagana wersja programu:  {oBazaDanych.sWymaganaWersjaProgramu}" + vbCrLf + vbCrLf
                            End If
                            If oBazaDanych.nWersjaBazyDanych < nWymaganaWersjaBazyDanych Then
                                msg = msg + $"Bieżąca wersja bazy:  {oBazaDanych.sWersjaBazyDanych}" + vbCrLf
                                msg = msg + $"Wymagana wersja bazy:  {sWymaganaWersjaBazyDanych}" + vbCrLf + vbCrLf
                            End If
                            If oBazaDanych.nWersjaProcedur < nWymaganaWersjaProcedurBazyDanych Then
                                msg = msg + $"Bieżąca wersja procedur:  {oBazaDanych.sWersjaProcedur}" + vbCrLf
                                msg = msg + $"Wymagana wersja procedur:  {sWymaganaWersjaProcedurBazyDanych}" + vbCrLf + vbCrLf
                            End If
                            msg = msg + "Należy wykonać aktualizacje programu !"

                            Funkcje.MessageBox_Ostrzezenie(msg)
                        End If
                    Else
                        WyswietlKomunikat("", 0)
                        Anulowano = True
                        Funkcje.MessageBox_Error("Wystapił problem z dostępem do bazy danych !")
                    End If
                Else
                    Anulowano = True
                End If
            Else
                Anulowano = True
            End If
        Else
            Anulowano = True
            Funkcje.MessageBox_Error("Wystapił problem z odczytem pliku konfiguracyjnego !")
        End If

        ' Disposed on every path; FormaBazy is disposed inside its own branch.
        FormaLogin.Dispose()
        oknoOkresy.Dispose()

        ' Closing the main form from Load ends the application.
        If Anulowano = True Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' MdiParent is set before Show so the child opens inside this window; the counter grows by one
    ''' per added child.
    ''' </summary>
    Public Sub DodajChildForm(ByVal ChildForm As Form)
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Show()
    End Sub

    Public Sub WyswietlSerwer()
        Naglowek.Napis1.TextAlign = ContentAlignment.MiddleLeft
        Naglowek.Napis1.Text = "Serwer: " & UCase(oBazaDanych.DataSource)
    End Sub

    Public Sub WyswietlBaze()
        Naglowek.Napis2.TextAlign = ContentAlignment.MiddleCenter
        ' The catalog name is shown upper-cased when it is not blank, otherwise the attached file
        ' name lower-cased; for example, an empty catalog with file "Data.MDF" gives "Baza:
        ' data.mdf". IIf evaluates both branches before choosing.
        Naglowek.Napis2.Text = "Baza: " + (IIf(LTrim(UCase(oBazaDanych.InitialCatalog)) <> "",
                                        UCase(oBazaDanych.InitialCatalog), LCase(oBazaDanych.AttachDbFilename)))
    End Sub

    Public Sub WyswietlOkresBilansowy()
        Naglowek.Napis3.TextAlign = ContentAlignment.MiddleRight
        ' The period name comes from shared state set elsewhere, so this should be called after a
        ' period is chosen.
        Naglowek.Napis3.Text = "Rok bilansowy: " & nazwa_okresu_bilansowego
    End Sub

End Class
