' Loads one record by key through the table adapter, shows its text in a text box that is editable
' only when the constructor allows it, and writes changes back on save. The text captured after
' loading is the baseline that the closing handler compares against, so it can ask before unsaved
' edits are discarded. A load failure sets a flag that disables saving and skips that question.
Option Explicit On
Option Strict On
Imports System.Data.SqlClient

Public Class FormTeksty
    Private edycja As Boolean = True
    Private klucz As String
    Private tekst_oryginalny As String
    Private problemy As Boolean = False
    Public Sub New(ByVal par_klucz As String, ByVal par_tytul As String, ByVal par_edycja As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        klucz = par_klucz
        Me.Text = par_tytul
        edycja = par_edycja
        ' Add any initialization after the InitializeComponent() call.
        ' Ustalenie obiektu połączenia
        ObiektyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
    End Sub

    Private Sub FormTeksty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Message_Connecting()
            Me.ObiektyTableAdapter.FillBy__klucz(Me.DataSetWspolne.obiekty, klucz)
            ' Captured after the fill, so the baseline is the stored text rather than the
            ' designer's default.
            tekst_oryginalny = TextBoxTekst.Text
            TextBoxTekst.Select(0, 0)
            TextBoxTekst.Enabled = edycja
            MyButtonZapisz.Enabled = edycja
            Message_Clear()
        Catch ex As Exception
            ' Marks the failed load so FormClosing lets the form close without asking.
            problemy = True
            MyButtonZapisz.Enabled = False
            Message_NotConnected()
        End Try
    End Sub

    Private Sub MyButtonZapisz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyButtonZapisz.Click
        ' Commits pending edits in the binding source to the row so that Update sees them.
        ObiektyBindingSource.EndEdit()
        Try
            Message_Connecting()
            ObiektyTableAdapter.Update(DataSetWspolne.obiekty)
            ' The baseline is reset before Close so the closing check finds no change and does not
            ' prompt.
            tekst_oryginalny = TextBoxTekst.Text
            Me.Close()
            Message_Clear()
        Catch ex As Exception
            Message_NotConnected()
        End Try
    End Sub

    Private Sub MyButtonAnuluj_Click(sender As Object, e As EventArgs) Handles MyButtonAnuluj.Click
        Me.Close()
    End Sub

    Private Sub FormTeksty_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' After a load failure (Zapisz disabled), closing is never questioned; after a failed
        ' save the text stays changed, so the question is still asked.
        If Not problemy Then
            If tekst_oryginalny <> TextBoxTekst.Text Then
                ' Any answer other than Yes cancels the close and keeps the edited text.
                If MessageBox_Pytanie("Tekst został zmieniony !" & vbCrLf & "Zamknąc formularz bez zapisu tekstu?") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
End Class
