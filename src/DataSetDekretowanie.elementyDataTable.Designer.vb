Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class polecenia_ksiegowaniaDataTable
        Inherits Global.System.Data.TypedTableBase(Of polecenia_ksiegowaniaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event polecenia_ksiegowaniaRowDeleting As polecenia_ksiegowaniaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event polecenia_ksiegowaniaRowDeleted As polecenia_ksiegowaniaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addpolecenia_ksiegowaniaRow(ByVal row As polecenia_ksiegowaniaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addpolecenia_ksiegowaniaRow(ByVal id_miejsce As Integer, ByVal id_operacja As Integer, ByVal id_wzorzec_ksiegowania As Integer, ByVal dziennik As String, ByVal rejestr As String, ByVal infiks_yy As String, ByVal typ_miejsca As Integer) As polecenia_ksiegowaniaRow
            Dim rowpolecenia_ksiegowaniaRow As polecenia_ksiegowaniaRow = DirectCast(Me.NewRow,polecenia_ksiegowaniaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_miejsce, id_operacja, id_wzorzec_ksiegowania, dziennik, rejestr, infiks_yy, typ_miejsca}
            rowpolecenia_ksiegowaniaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpolecenia_ksiegowaniaRow)
            Return rowpolecenia_ksiegowaniaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_polecenie_ksiegowania(ByVal id_polecenie_ksiegowania As Integer) As polecenia_ksiegowaniaRow
            Return DirectCast(Me.Rows.Find(New Object() {id_polecenie_ksiegowania}),polecenia_ksiegowaniaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As polecenia_ksiegowaniaDataTable = DirectCast(MyBase.Clone,polecenia_ksiegowaniaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New polecenia_ksiegowaniaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_polecenie_ksiegowania = MyBase.Columns("id_polecenie_ksiegowania")
            Me.columnid_miejsce = MyBase.Columns("id_miejsce")
            Me.columnid_operacja = MyBase.Columns("id_operacja")
            Me.columnid_wzorzec_ksiegowania = MyBase.Columns("id_wzorzec_ksiegowania")
            Me.columndziennik = MyBase.Columns("dziennik")
            Me.columnrejestr = MyBase.Columns("rejestr")
            Me.columninfiks_yy = MyBase.Columns("infiks_yy")
            Me.columntyp_miejsca = MyBase.Columns("typ_miejsca")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_polecenie_ksiegowania = New Global.System.Data.DataColumn("id_polecenie_ksiegowania", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_polecenie_ksiegowania)
            Me.columnid_miejsce = New Global.System.Data.DataColumn("id_miejsce", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_miejsce)
            Me.columnid_operacja = New Global.System.Data.DataColumn("id_operacja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_operacja)
            Me.columnid_wzorzec_ksiegowania = New Global.System.Data.DataColumn("id_wzorzec_ksiegowania", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_wzorzec_ksiegowania)
            Me.columndziennik = New Global.System.Data.DataColumn("dziennik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndziennik)
            Me.columnrejestr = New Global.System.Data.DataColumn("rejestr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrejestr)
            Me.columninfiks_yy = New Global.System.Data.DataColumn("infiks_yy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninfiks_yy)
            Me.columntyp_miejsca = New Global.System.Data.DataColumn("typ_miejsca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntyp_miejsca)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_polecenie_ksiegowania}, true))
            Me.columnid_polecenie_ksiegowania.AutoIncrement = true
            Me.columnid_polecenie_ksiegowania.AutoIncrementSeed = -1
            Me.columnid_polecenie_ksiegowania.AutoIncrementStep = -1
            Me.columnid_polecenie_ksiegowania.AllowDBNull = false
            Me.columnid_polecenie_ksiegowania.ReadOnly = true
            Me.columnid_polecenie_ksiegowania.Unique = true
            Me.columnid_miejsce.AllowDBNull = false
            Me.columnid_operacja.AllowDBNull = false
            Me.columnid_wzorzec_ksiegowania.AllowDBNull = false
            Me.columndziennik.AllowDBNull = false
            Me.columndziennik.MaxLength = 5
            Me.columnrejestr.AllowDBNull = false
            Me.columnrejestr.MaxLength = 5
            Me.columninfiks_yy.AllowDBNull = false
            Me.columninfiks_yy.MaxLength = 10
            Me.columntyp_miejsca.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newpolecenia_ksiegowaniaRow() As polecenia_ksiegowaniaRow
            Return DirectCast(Me.NewRow,polecenia_ksiegowaniaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New polecenia_ksiegowaniaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(polecenia_ksiegowaniaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.polecenia_ksiegowaniaRowChangedEvent) Is Nothing) Then
                RaiseEvent polecenia_ksiegowaniaRowChanged(Me, New polecenia_ksiegowaniaRowChangeEvent(DirectCast(e.Row,polecenia_ksiegowaniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.polecenia_ksiegowaniaRowChangingEvent) Is Nothing) Then
                RaiseEvent polecenia_ksiegowaniaRowChanging(Me, New polecenia_ksiegowaniaRowChangeEvent(DirectCast(e.Row,polecenia_ksiegowaniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.polecenia_ksiegowaniaRowDeletedEvent) Is Nothing) Then
                RaiseEvent polecenia_ksiegowaniaRowDeleted(Me, New polecenia_ksiegowaniaRowChangeEvent(DirectCast(e.Row,polecenia_ksiegowaniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.polecenia_ksiegowaniaRowDeletingEvent) Is Nothing) Then
                RaiseEvent polecenia_ksiegowaniaRowDeleting(Me, New polecenia_ksiegowaniaRowChangeEvent(DirectCast(e.Row,polecenia_ksiegowaniaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removepolecenia_ksiegowaniaRow(ByVal row As polecenia_ksiegowaniaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetDekretowanie = New DataSetDekretowanie()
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
            attribute2.FixedValue = "polecenia_ksiegowaniaDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class elementyDataTable
        Inherits Global.System.Data.TypedTableBase(Of elementyRow)
        
        Private columnid_element As Global.System.Data.DataColumn
        
        Private columntyp_miejsca As Global.System.Data.DataColumn
        
        Private columntyp_elementu As Global.System.Data.DataColumn
        
        Private columnsymbol_elementu As Global.System.Data.DataColumn
        
        Private columnnazwa_elementu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "elementy"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_elementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_element
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typ_miejscaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntyp_miejsca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typ_elementuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntyp_elementu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_elementuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_elementu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_elementuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_elementu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As elementyRow
            Get
                Return CType(Me.Rows(index),elementyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event elementyRowChanging As elementyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event elementyRowChanged As elementyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event elementyRowDeleting As elementyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event elementyRowDeleted As elementyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddelementyRow(ByVal row As elementyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddelementyRow(ByVal typ_miejsca As Integer, ByVal typ_elementu As Integer, ByVal symbol_elementu As String, ByVal nazwa_elementu As String) As elementyRow
            Dim rowelementyRow As elementyRow = DirectCast(Me.NewRow,elementyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, typ_miejsca, typ_elementu, symbol_elementu, nazwa_elementu}
            rowelementyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowelementyRow)
            Return rowelementyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_element(ByVal id_element As Integer) As elementyRow
            Return DirectCast(Me.Rows.Find(New Object() {id_element}),elementyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As elementyDataTable = DirectCast(MyBase.Clone,elementyDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
