''' <summary>
''' Fills the about box on load: the caption and name label from the application title, the version
''' from Stan.sWersjaProgramu, and the server and database of the current connection.
''' </summary>
Public NotInheritable Class FormOProgramie

    Private Sub FormOProgramie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("O programie {0}", My.Application.Info.Title)
        Me.LabelNazwa.Text = My.Application.Info.Title
        Me.LabelWersja.Text = String.Format("Wersja {0}", Stan.sWersjaProgramu)
        Me.LabelBaza.Text = String.Format("Serwer: {0}   Baza: {1}", Stan.oBazaDanych.DataSource, Stan.oBazaDanych.InitialCatalog)
    End Sub

End Class
