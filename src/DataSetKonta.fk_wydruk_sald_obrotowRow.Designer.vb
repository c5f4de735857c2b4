Option Strict Off
Option Explicit On

Partial Public Class DataSetKonta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChanging As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChanged As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowDeleting As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowDeleted As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_wydruk_obrotow_sald_i_bilansu_otwarciaRow(ByVal row As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_wydruk_obrotow_sald_i_bilansu_otwarciaRow(ByVal k1wn As Decimal, ByVal k1ma As Decimal, ByVal k2wn As Decimal, ByVal k2ma As Decimal, ByVal k3wn As Decimal, ByVal k3ma As Decimal, ByVal k4wn As Decimal, ByVal k4ma As Decimal, ByVal konto As String, ByVal konto_syntetyczne As String, ByVal nazwa As String, ByVal poziom As Integer, ByVal grupowanie1 As String, ByVal grupowanie2 As String, ByVal kolejnosc As String, ByVal ukryte As Integer) As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow
            Dim rowfk_wydruk_obrotow_sald_i_bilansu_otwarciaRow As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow = CType(Me.NewRow,fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow)
            Dim columnValuesArray() As Object = New Object() {k1wn, k1ma, k2wn, k2ma, k3wn, k3ma, k4wn, k4ma, konto, konto_syntetyczne, nazwa, poziom, grupowanie1, grupowanie2, kolejnosc, ukryte}
            rowfk_wydruk_obrotow_sald_i_bilansu_otwarciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wydruk_obrotow_sald_i_bilansu_otwarciaRow)
            Return rowfk_wydruk_obrotow_sald_i_bilansu_otwarciaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable = CType(MyBase.Clone,fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnk1wn = MyBase.Columns("k1wn")
            Me.columnk1ma = MyBase.Columns("k1ma")
            Me.columnk2wn = MyBase.Columns("k2wn")
            Me.columnk2ma = MyBase.Columns("k2ma")
            Me.columnk3wn = MyBase.Columns("k3wn")
            Me.columnk3ma = MyBase.Columns("k3ma")
            Me.columnk4wn = MyBase.Columns("k4wn")
            Me.columnk4ma = MyBase.Columns("k4ma")
            Me.columnkonto = MyBase.Columns("konto")
            Me.columnkonto_syntetyczne = MyBase.Columns("konto_syntetyczne")
            Me.columnnazwa = MyBase.Columns("nazwa")
            Me.columnpoziom = MyBase.Columns("poziom")
            Me.columngrupowanie1 = MyBase.Columns("grupowanie1")
            Me.columngrupowanie2 = MyBase.Columns("grupowanie2")
            Me.columnkolejnosc = MyBase.Columns("kolejnosc")
            Me.columnukryte = MyBase.Columns("ukryte")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnk1wn = New Global.System.Data.DataColumn("k1wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1wn)
            Me.columnk1ma = New Global.System.Data.DataColumn("k1ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1ma)
            Me.columnk2wn = New Global.System.Data.DataColumn("k2wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2wn)
            Me.columnk2ma = New Global.System.Data.DataColumn("k2ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2ma)
            Me.columnk3wn = New Global.System.Data.DataColumn("k3wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3wn)
            Me.columnk3ma = New Global.System.Data.DataColumn("k3ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3ma)
            Me.columnk4wn = New Global.System.Data.DataColumn("k4wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4wn)
            Me.columnk4ma = New Global.System.Data.DataColumn("k4ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4ma)
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnkonto_syntetyczne = New Global.System.Data.DataColumn("konto_syntetyczne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_syntetyczne)
            Me.columnnazwa = New Global.System.Data.DataColumn("nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa)
            Me.columnpoziom = New Global.System.Data.DataColumn("poziom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoziom)
            Me.columngrupowanie1 = New Global.System.Data.DataColumn("grupowanie1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupowanie1)
            Me.columngrupowanie2 = New Global.System.Data.DataColumn("grupowanie2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupowanie2)
            Me.columnkolejnosc = New Global.System.Data.DataColumn("kolejnosc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolejnosc)
            Me.columnukryte = New Global.System.Data.DataColumn("ukryte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnukryte)
            Me.columnk1wn.AllowDBNull = false
            Me.columnk1ma.AllowDBNull = false
            Me.columnk3wn.AllowDBNull = false
            Me.columnk3ma.AllowDBNull = false
            Me.columnk4wn.ReadOnly = true
            Me.columnk4ma.ReadOnly = true
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 15
            Me.columnkonto_syntetyczne.ReadOnly = true
            Me.columnkonto_syntetyczne.MaxLength = 3
            Me.columnnazwa.ReadOnly = true
            Me.columnnazwa.MaxLength = 70
            Me.columnpoziom.ReadOnly = true
            Me.columngrupowanie1.ReadOnly = true
            Me.columngrupowanie1.MaxLength = 18
            Me.columngrupowanie2.ReadOnly = true
            Me.columngrupowanie2.MaxLength = 18
            Me.columnkolejnosc.AllowDBNull = false
            Me.columnkolejnosc.MaxLength = 15
            Me.columnukryte.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wydruk_obrotow_sald_i_bilansu_otwarciaRow() As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow
            Return CType(Me.NewRow,fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChanged(Me, New fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEvent(CType(e.Row,fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChanging(Me, New fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEvent(CType(e.Row,fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowDeleted(Me, New fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEvent(CType(e.Row,fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowDeleting(Me, New fk_wydruk_obrotow_sald_i_bilansu_otwarciaRowChangeEvent(CType(e.Row,fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wydruk_obrotow_sald_i_bilansu_otwarciaRow(ByVal row As fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetKonta = New DataSetKonta()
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
            attribute2.FixedValue = "fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable"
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_sald_obrotowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_sald_obrotow As fk_wydruk_sald_obrotowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_sald_obrotow = CType(Me.Table,fk_wydruk_sald_obrotowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1wn() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_sald_obrotow.k1wnColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.k1wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1ma() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_sald_obrotow.k1maColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.k1maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.k2wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2wn' in table 'fk_wydruk_sald_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.k2wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.k2maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2ma' in table 'fk_wydruk_sald_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.k2maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.k3wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3wn' in table 'fk_wydruk_sald_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.k3wnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
