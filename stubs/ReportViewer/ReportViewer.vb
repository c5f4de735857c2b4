' Stand-in for Microsoft Report Viewer (Microsoft.Reporting.WinForms: Microsoft.ReportViewer.WinForms.dll), whose
' package is not served here. It holds only the members VelveZo calls. It reads the RDLC named by
' LocalReport.ReportEmbeddedResource from the program's embedded resources, refuses parameters the RDLC does not
' declare, and RefreshReport shows the report plainly in a read-only grid: the body's text boxes (the title first),
' the parameters with their values, and for each data set of the RDLC the rows of its data source with the RDLC's
' fields, plus a total row for the Sum(Fields!X.Value) the RDLC's table asks for. A click on a cell whose RDLC text
' box has a drillthrough action raises Drillthrough with the action's report name.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        PageWidth
    End Enum

    Public Delegate Sub DrillthroughEventHandler(sender As Object, e As DrillthroughEventArgs)

    Public Class DrillthroughEventArgs
        Inherits CancelEventArgs

        Private ReadOnly sReportPath As String

        Public Sub New(reportPath As String)
            sReportPath = reportPath
        End Sub

        Public ReadOnly Property ReportPath As String
            Get
                Return sReportPath
            End Get
        End Property
    End Class

    Public Class ReportParameter
        Friend ReadOnly sNazwa As String
        Friend ReadOnly sWartosc As String

        Public Sub New(name As String, value As String)
            Me.New(name, value, True)
        End Sub

        ''' <summary>
        ''' The visible argument is dropped here, whereas the real ReportParameter keeps it in its
        ''' Visible property; this stub also gives callers no Name or Values to read back.
        ''' </summary>
        Public Sub New(name As String, value As String, visible As Boolean)
            sNazwa = name
            sWartosc = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Private ReadOnly oDataSources As New ReportDataSourceCollection
        Private sZasob As String
        Private oDefinicja As XmlDocument
        Friend ReadOnly oParametry As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' In this stub only the viewer can create a LocalReport, whereas the real class also has a
        ''' public constructor for processing a report without a viewer.
        ''' </summary>
        Friend Sub New()
        End Sub

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return oDataSources
            End Get
        End Property

        Public Property ReportEmbeddedResource As String
            Get
                Return sZasob
            End Get
            Set(value As String)
                sZasob = value
                oDefinicja = Nothing
            End Set
        End Property

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters(New ReportParameter() {parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Dim oZadeklarowane As List(Of String) = Parametry()
            For Each p As ReportParameter In parameters
                If Not oZadeklarowane.Contains(p.sNazwa, StringComparer.OrdinalIgnoreCase) Then
                    Throw New ArgumentException("An attempt was made to set a report parameter '" & p.sNazwa & "' that is not defined in this report.")
                End If
            Next
            For Each p As ReportParameter In parameters
                oParametry(p.sNazwa) = p.sWartosc
            Next
        End Sub

        ' The RDLC from the program's resources: the entry assembly, else any loaded assembly holding that name
        ' (the program's assembly when a test host runs the forms).
        Friend Function Definicja() As XmlDocument
            If oDefinicja Is Nothing Then
                Dim oStrumien As Stream = Nothing
                Dim oGlowny As Assembly = Assembly.GetEntryAssembly()
                If oGlowny IsNot Nothing Then oStrumien = oGlowny.GetManifestResourceStream(sZasob)
                If oStrumien Is Nothing Then
                    For Each a As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                        If Not a.IsDynamic AndAlso Array.IndexOf(a.GetManifestResourceNames(), sZasob) >= 0 Then
                            oStrumien = a.GetManifestResourceStream(sZasob)
                            Exit For
                        End If
                    Next
                End If
                If oStrumien Is Nothing Then
                    Throw New InvalidOperationException("The report definition for report '" & sZasob & "' has not been specified")
                End If
                Using oStrumien
                    Dim oDokument As New XmlDocument
                    oDokument.Load(oStrumien)
                    oDefinicja = oDokument
                End Using
            End If
            Return oDefinicja
        End Function

        Friend Function Wezly(oWezel As XmlNode, sSciezka As String) As XmlNodeList
            ' Paths use local names only, so RDLC 2008 and 2010 schemas read alike.
            Return oWezel.SelectNodes(Regex.Replace(sSciezka, "([A-Za-z]+)", "*[local-name()='$1']"))
        End Function

        Friend Function Tekst(oWezel As XmlNode, sSciezka As String) As String
            Dim oLista As XmlNodeList = Wezly(oWezel, sSciezka)
            Return If(oLista.Count = 0, Nothing, oLista(0).InnerText)
        End Function

        Friend Function Parametry() As List(Of String)
            Dim oLista As New List(Of String)
            For Each n As XmlElement In Wezly(Definicja(), "//ReportParameters/ReportParameter")
                oLista.Add(n.GetAttribute("Name"))
            Next
            Return oLista
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly oLocalReport As New LocalReport
        Private ReadOnly oSiatka As New DataGridView

        Public Event Drillthrough As DrillthroughEventHandler

        Public Sub New()
            oSiatka.Dock = DockStyle.Fill
            oSiatka.ReadOnly = True
            oSiatka.AllowUserToAddRows = False
            oSiatka.AllowUserToDeleteRows = False
            oSiatka.ColumnHeadersVisible = False
            oSiatka.RowHeadersVisible = False
            oSiatka.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            AddHandler oSiatka.CellClick, AddressOf Siatka_CellClick
            Controls.Add(oSiatka)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return oLocalReport
            End Get
        End Property

        ''' <summary>
        ''' ZoomMode is only stored, because RefreshReport never reads it, while the real viewer
        ''' scales the rendered page by it.
        ''' </summary>
        Public Property ZoomMode As ZoomMode

        Public Sub Clear()
            oSiatka.Rows.Clear()
            oSiatka.ColumnCount = 0
        End Sub

        ''' <summary>
        ''' Rendering runs at once on the calling thread and fills the grid before returning,
        ''' whereas the real viewer processes the report in the background and signals the end
        ''' through its RenderingComplete event.
        ''' </summary>
        Public Sub RefreshReport()
            Clear()
            Dim r As LocalReport = oLocalReport
            Dim oDokument As XmlDocument = r.Definicja()
            Dim oWiersze As New List(Of Object())
            Dim oCele As New List(Of String())

            ' The body's own text boxes; the first one is the title.
            For Each t As XmlNode In r.Wezly(oDokument, "//Body/ReportItems/Textbox")
                Dim s As String = Wartosc(r.Tekst(t, ".//Value"), Nothing)
                If s <> "" Then
                    Dim sCel As String = r.Tekst(t, "ActionInfo/Actions/Action/Drillthrough/ReportName")
                    Dodaj(oWiersze, oCele, New Object() {s}, {If(sCel Is Nothing, Nothing, Wartosc(sCel, Nothing))})
                End If
            Next
            If oWiersze.Count = 0 Then Dodaj(oWiersze, oCele, New Object() {r.ReportEmbeddedResource}, {Nothing})

            For Each sNazwa As String In r.Parametry()
                Dim sWartosc As String = Nothing
                r.oParametry.TryGetValue(sNazwa, sWartosc)
                Dodaj(oWiersze, oCele, New Object() {sNazwa, sWartosc}, {Nothing, Nothing})
            Next

            For Each ds As XmlElement In r.Wezly(oDokument, "//DataSets/DataSet")
                Dim sZbior As String = ds.GetAttribute("Name")
                Dim oZrodlo As ReportDataSource = r.DataSources.FirstOrDefault(Function(x) x.Name = sZbior)
                If oZrodlo Is Nothing OrElse oZrodlo.Value Is Nothing Then Continue For

                Dim oPola As New List(Of String), oKolumny As New List(Of String)
                For Each f As XmlElement In r.Wezly(ds, "Fields/Field")
                    oPola.Add(f.GetAttribute("Name"))
                    oKolumny.Add(r.Tekst(f, "DataField"))
                Next

                ' Sums and drillthrough actions of the RDLC's tables over this data set.
                Dim oSumy As New Dictionary(Of String, Decimal), oAkcje As New Dictionary(Of String, String)
                For Each tx As XmlNode In r.Wezly(oDokument, "//Tablix")
                    If r.Tekst(tx, "DataSetName") <> sZbior Then Continue For
                    For Each t As XmlNode In r.Wezly(tx, ".//Textbox")
                        Dim sWyr As String = If(r.Tekst(t, ".//Value"), "")
                        Dim m As Match = Regex.Match(sWyr, "^=\s*Sum\(Fields!(\w+)\.Value\)\s*$")
                        If m.Success Then oSumy(m.Groups(1).Value) = 0D
                        m = Regex.Match(sWyr, "^=\s*Fields!(\w+)\.Value\s*$")
                        Dim sCel As String = r.Tekst(t, "ActionInfo/Actions/Action/Drillthrough/ReportName")
                        If m.Success AndAlso sCel IsNot Nothing Then oAkcje(m.Groups(1).Value) = sCel
                    Next
                Next

                Dodaj(oWiersze, oCele, New Object() {sZbior}, {Nothing})
                Dodaj(oWiersze, oCele, oPola.ToArray(), New String(oPola.Count - 1) {})

                Dim oDane As IList
                If TypeOf oZrodlo.Value Is BindingSource Then
                    oDane = CType(oZrodlo.Value, BindingSource).List
                ElseIf TypeOf oZrodlo.Value Is DataTable Then
                    oDane = CType(oZrodlo.Value, DataTable).DefaultView
                Else
                    oDane = CType(oZrodlo.Value, IList)
                End If
                For Each oRekord As Object In oDane
                    Dim oKomorki(oPola.Count - 1) As Object, oLinki(oPola.Count - 1) As String
                    For i As Integer = 0 To oPola.Count - 1
                        Dim v As Object = Pole(oRekord, oKolumny(i))
                        oKomorki(i) = Pokaz(v)
                        If oSumy.ContainsKey(oPola(i)) AndAlso v IsNot Nothing AndAlso Not IsDBNull(v) Then
                            oSumy(oPola(i)) += Convert.ToDecimal(v)
                        End If
                        If oAkcje.ContainsKey(oPola(i)) Then
                            oLinki(i) = Wartosc(oAkcje(oPola(i)), Function(x) If(oPola.Contains(x), Pole(oRekord, oKolumny(oPola.IndexOf(x))), Nothing))
                        End If
                    Next
                    Dodaj(oWiersze, oCele, oKomorki, oLinki)
                Next

                If oSumy.Count > 0 Then
                    Dim oRazem(oPola.Count - 1) As Object
                    oRazem(0) = "Razem"
                    For i As Integer = 0 To oPola.Count - 1
                        If oSumy.ContainsKey(oPola(i)) Then oRazem(i) = Pokaz(oSumy(oPola(i)))
                    Next
                    Dodaj(oWiersze, oCele, oRazem, New String(oPola.Count - 1) {})
                End If
            Next

            oSiatka.ColumnCount = oWiersze.Max(Function(w) w.Length)
            For n As Integer = 0 To oWiersze.Count - 1
                Dim k As Integer = oSiatka.Rows.Add(oWiersze(n))
                For i As Integer = 0 To oCele(n).Length - 1
                    oSiatka.Rows(k).Cells(i).Tag = oCele(n)(i)
                Next
            Next
        End Sub

        Private Shared Sub Dodaj(oWiersze As List(Of Object()), oCele As List(Of String()), oKomorki As Object(), oLinki As String())
            oWiersze.Add(oKomorki)
            oCele.Add(oLinki)
        End Sub

        Private Shared Function Pole(oRekord As Object, sKolumna As String) As Object
            Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(oRekord).Find(sKolumna, True)
            Return If(p Is Nothing, Nothing, p.GetValue(oRekord))
        End Function

        ''' <summary>
        ''' Cell text ignores the Format set on each RDLC text box: a Decimal always shows two
        ''' places with group separators, and a Date at midnight shows as a short date, whereas the
        ''' real report applies the RDLC's format strings.
        ''' </summary>
        Private Shared Function Pokaz(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If TypeOf v Is Decimal Then Return CDec(v).ToString("N2")
            If TypeOf v Is Date AndAlso CDate(v).TimeOfDay = TimeSpan.Zero Then Return CDate(v).ToShortDateString()
            Return Convert.ToString(v)
        End Function

        ' Evaluates the plain expressions the RDLC files use: text, or "=" with terms joined by &: "literal",
        ' Fields!X.Value (through fPole) and Parameters!X.Value.
        Private Function Wartosc(sWyrazenie As String, fPole As Func(Of String, Object)) As String
            ' Any term outside these forms, such as a function call or arithmetic, is copied into
            ' the result as written, whereas the real report evaluates it as a full Visual Basic
            ' expression.
            If sWyrazenie Is Nothing OrElse Not sWyrazenie.StartsWith("=") Then Return sWyrazenie
            Dim sWynik As String = ""
            For Each sCzesc As String In Regex.Split(sWyrazenie.Substring(1), "&(?=(?:[^""]*""[^""]*"")*[^""]*$)")
                sCzesc = sCzesc.Trim()
                Dim m As Match = Regex.Match(sCzesc, "^(Fields|Parameters)!(\w+)\.Value$")
                If sCzesc.StartsWith("""") AndAlso sCzesc.EndsWith("""") AndAlso sCzesc.Length > 1 Then
                    sWynik &= sCzesc.Substring(1, sCzesc.Length - 2).Replace("""""", """")
                ElseIf m.Success AndAlso m.Groups(1).Value = "Fields" AndAlso fPole IsNot Nothing Then
                    sWynik &= Pokaz(fPole(m.Groups(2).Value))
                ElseIf m.Success AndAlso m.Groups(1).Value = "Parameters" Then
                    Dim s As String = Nothing
                    oLocalReport.oParametry.TryGetValue(m.Groups(2).Value, s)
                    sWynik &= s
                Else
                    sWynik &= sCzesc
                End If
            Next
            Return sWynik
        End Function

        Private Sub Siatka_CellClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim sCel As String = TryCast(oSiatka.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag, String)
            ' Nothing follows the event, whatever the handler sets in Cancel, whereas the real
            ' viewer goes on to render the target report unless the handler cancels.
            If sCel IsNot Nothing Then RaiseEvent Drillthrough(Me, New DrillthroughEventArgs(sCel))
        End Sub
    End Class

End Namespace
