Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_grupaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_grupa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_wierszColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_wiersz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_wierszColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_wiersz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_wierszColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_wiersz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property placowkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplacowka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row
            Get
                Return CType(Me.Rows(index),fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row(ByVal row As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row( _
                    ByVal miesiac As Integer,  _
                    ByVal rok As Integer,  _
                    ByVal grupa As Integer,  _
                    ByVal wiersz As Integer,  _
                    ByVal symbol As String,  _
                    ByVal p0_naglowek As String,  _
                    ByVal p1_naglowek As String,  _
                    ByVal p2_naglowek As String,  _
                    ByVal p0_grupa As String,  _
                    ByVal p0_wiersz As String,  _
                    ByVal p1_wiersz As Decimal,  _
                    ByVal p2_wiersz As Decimal,  _
                    ByVal placowka As String) As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row
            Dim rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row = CType(Me.NewRow,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
            Dim columnValuesArray() As Object = New Object() {miesiac, rok, grupa, wiersz, symbol, p0_naglowek, p1_naglowek, p2_naglowek, p0_grupa, p0_wiersz, p1_wiersz, p2_wiersz, placowka}
            rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
            Return rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable = CType(MyBase.Clone,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmiesiac = MyBase.Columns("miesiac")
            Me.columnrok = MyBase.Columns("rok")
            Me.columngrupa = MyBase.Columns("grupa")
            Me.columnwiersz = MyBase.Columns("wiersz")
            Me.columnsymbol = MyBase.Columns("symbol")
            Me.columnp0_naglowek = MyBase.Columns("p0_naglowek")
            Me.columnp1_naglowek = MyBase.Columns("p1_naglowek")
            Me.columnp2_naglowek = MyBase.Columns("p2_naglowek")
            Me.columnp0_grupa = MyBase.Columns("p0_grupa")
            Me.columnp0_wiersz = MyBase.Columns("p0_wiersz")
            Me.columnp1_wiersz = MyBase.Columns("p1_wiersz")
            Me.columnp2_wiersz = MyBase.Columns("p2_wiersz")
            Me.columnplacowka = MyBase.Columns("placowka")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmiesiac = New Global.System.Data.DataColumn("miesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiesiac)
            Me.columnrok = New Global.System.Data.DataColumn("rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrok)
            Me.columngrupa = New Global.System.Data.DataColumn("grupa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupa)
            Me.columnwiersz = New Global.System.Data.DataColumn("wiersz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwiersz)
            Me.columnsymbol = New Global.System.Data.DataColumn("symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol)
            Me.columnp0_naglowek = New Global.System.Data.DataColumn("p0_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_naglowek)
            Me.columnp1_naglowek = New Global.System.Data.DataColumn("p1_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_naglowek)
            Me.columnp2_naglowek = New Global.System.Data.DataColumn("p2_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_naglowek)
            Me.columnp0_grupa = New Global.System.Data.DataColumn("p0_grupa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_grupa)
            Me.columnp0_wiersz = New Global.System.Data.DataColumn("p0_wiersz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_wiersz)
            Me.columnp1_wiersz = New Global.System.Data.DataColumn("p1_wiersz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_wiersz)
            Me.columnp2_wiersz = New Global.System.Data.DataColumn("p2_wiersz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_wiersz)
            Me.columnplacowka = New Global.System.Data.DataColumn("placowka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplacowka)
            Me.columnsymbol.MaxLength = 10
            Me.columnp0_naglowek.AllowDBNull = false
            Me.columnp0_naglowek.MaxLength = 255
            Me.columnp1_naglowek.MaxLength = 255
            Me.columnp2_naglowek.MaxLength = 255
            Me.columnp0_grupa.AllowDBNull = false
            Me.columnp0_grupa.MaxLength = 255
            Me.columnp0_wiersz.MaxLength = 255
            Me.columnplacowka.ReadOnly = true
            Me.columnplacowka.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row
            Return CType(Me.NewRow,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChanged(Me, New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChanging(Me, New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowDeleted(Me, New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowDeleting(Me, New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row(ByVal row As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetSprawozdania = New DataSetSprawozdania()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
