' Stand-in for the SigmaReports local-report library (the window that SigmaReportsWrapper shows).
' It lists the report definitions found in a folder as a tree (subfolders are branches, every
' *.sql file is a report named after the file), runs the chosen definition's SELECT against the
' given connection and shows the rows it returns.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Namespace SigmaReports

    Public Class ReportTreeForm
        Inherits Form

        Private ReadOnly katalog As String
        Private ReadOnly polaczenie As SqlConnection
        Private ReadOnly drzewo As New TreeView()
        Private ReadOnly siatka As New DataGridView()
        Private ReadOnly przycisk As New Button()
        Private ReadOnly opis As New Label()

        Public Sub New(ByVal par_katalog As String, ByVal par_polaczenie As SqlConnection)
            katalog = par_katalog.Replace("\"c, Path.DirectorySeparatorChar)
            polaczenie = par_polaczenie

            Text = "Raporty lokalne"
            Size = New Size(900, 600)

            Dim podzial As New SplitContainer()
            podzial.Dock = DockStyle.Fill
            podzial.SplitterDistance = 260

            drzewo.Dock = DockStyle.Fill
            drzewo.HideSelection = False
            AddHandler drzewo.NodeMouseDoubleClick, Sub(s, e) Wykonaj()
            podzial.Panel1.Controls.Add(drzewo)

            przycisk.Text = "Wykonaj raport"
            przycisk.Dock = DockStyle.Bottom
            AddHandler przycisk.Click, Sub(s, e) Wykonaj()
            podzial.Panel1.Controls.Add(przycisk)

            siatka.Dock = DockStyle.Fill
            siatka.ReadOnly = True
            siatka.AllowUserToAddRows = False
            siatka.AllowUserToDeleteRows = False
            podzial.Panel2.Controls.Add(siatka)

            opis.Dock = DockStyle.Bottom
            opis.Height = 20
            podzial.Panel2.Controls.Add(opis)

            Controls.Add(podzial)
            LadujDrzewo()
        End Sub

        ''' <summary>Rebuilds the tree from the folder: one node per subfolder and per *.sql file.</summary>
        Public Sub LadujDrzewo()
            drzewo.Nodes.Clear()
            If Directory.Exists(katalog) Then
                DodajKatalog(drzewo.Nodes, katalog)
            Else
                opis.Text = "Brak katalogu raportów: " & katalog
            End If
        End Sub

        Private Sub DodajKatalog(ByVal wezly As TreeNodeCollection, ByVal sciezka As String)
            Dim podkatalogi As String() = Directory.GetDirectories(sciezka)
            Array.Sort(podkatalogi)
            For Each podkatalog As String In podkatalogi
                Dim wezel As TreeNode = wezly.Add(Path.GetFileName(podkatalog))
                DodajKatalog(wezel.Nodes, podkatalog)
            Next
            Dim pliki As String() = Directory.GetFiles(sciezka, "*.sql")
            Array.Sort(pliki)
            For Each plik As String In pliki
                Dim wezel As TreeNode = wezly.Add(Path.GetFileNameWithoutExtension(plik))
                wezel.Tag = plik
            Next
        End Sub

        Public Sub ExpandAll()
            drzewo.ExpandAll()
        End Sub

        ''' <summary>Runs the report of the selected node and shows its rows.</summary>
        Public Sub Wykonaj()
            If drzewo.SelectedNode Is Nothing OrElse drzewo.SelectedNode.Tag Is Nothing Then Exit Sub
            Dim plik As String = CStr(drzewo.SelectedNode.Tag)
            Try
                Dim wynik As DataTable = Uruchom(File.ReadAllText(plik))
                siatka.DataSource = wynik
                opis.Text = drzewo.SelectedNode.Text & ": " & wynik.Rows.Count & " wierszy"
            Catch ex As Exception
                siatka.DataSource = Nothing
                opis.Text = drzewo.SelectedNode.Text & ": błąd"
                MessageBox.Show(Me, ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        ''' <summary>Runs a report definition (the SQL text) against the connection.</summary>
        Public Function Uruchom(ByVal definicja As String) As DataTable
            Dim wynik As New DataTable()
            Using polecenie As New SqlCommand(definicja, polaczenie)
                Using adapter As New SqlDataAdapter(polecenie)
                    adapter.Fill(wynik)
                End Using
            End Using
            Return wynik
        End Function

    End Class

End Namespace
