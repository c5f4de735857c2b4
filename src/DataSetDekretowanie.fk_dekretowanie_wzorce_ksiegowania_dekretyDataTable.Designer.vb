Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class wzorce_ksiegowan_pozycjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of wzorce_ksiegowan_pozycjeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_wzorzec_ksiegowania_pozycja = New Global.System.Data.DataColumn("id_wzorzec_ksiegowania_pozycja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_wzorzec_ksiegowania_pozycja)
            Me.columnid_wzorzec_ksiegowania = New Global.System.Data.DataColumn("id_wzorzec_ksiegowania", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_wzorzec_ksiegowania)
            Me.columnstrona = New Global.System.Data.DataColumn("strona", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrona)
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnid_element_kwota = New Global.System.Data.DataColumn("id_element_kwota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_element_kwota)
            Me.columnid_element_tresc = New Global.System.Data.DataColumn("id_element_tresc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_element_tresc)
            Me.columnid_element_uwagi = New Global.System.Data.DataColumn("id_element_uwagi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_element_uwagi)
            Me.columnid_element_warunek = New Global.System.Data.DataColumn("id_element_warunek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_element_warunek)
            Me.columnzaklad = New Global.System.Data.DataColumn("zaklad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzaklad)
            Me.columnwydzial = New Global.System.Data.DataColumn("wydzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwydzial)
            Me.columndzial = New Global.System.Data.DataColumn("dzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndzial)
            Me.columnskladnik = New Global.System.Data.DataColumn("skladnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskladnik)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_wzorzec_ksiegowania_pozycja}, true))
            Me.columnid_wzorzec_ksiegowania_pozycja.AutoIncrement = true
            Me.columnid_wzorzec_ksiegowania_pozycja.AutoIncrementSeed = -1
            Me.columnid_wzorzec_ksiegowania_pozycja.AutoIncrementStep = -1
            Me.columnid_wzorzec_ksiegowania_pozycja.AllowDBNull = false
            Me.columnid_wzorzec_ksiegowania_pozycja.ReadOnly = true
            Me.columnid_wzorzec_ksiegowania_pozycja.Unique = true
            Me.columnid_wzorzec_ksiegowania.AllowDBNull = false
            Me.columnstrona.AllowDBNull = false
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 25
            Me.columnid_element_kwota.AllowDBNull = false
            Me.columnid_element_tresc.AllowDBNull = false
            Me.columnid_element_uwagi.AllowDBNull = false
            Me.columnid_element_warunek.AllowDBNull = false
            Me.columnzaklad.AllowDBNull = false
            Me.columnzaklad.MaxLength = 5
            Me.columnwydzial.AllowDBNull = false
            Me.columnwydzial.MaxLength = 5
            Me.columndzial.AllowDBNull = false
            Me.columndzial.MaxLength = 5
            Me.columnskladnik.AllowDBNull = false
            Me.columnskladnik.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newwzorce_ksiegowan_pozycjeRow() As wzorce_ksiegowan_pozycjeRow
            Return CType(Me.NewRow,wzorce_ksiegowan_pozycjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New wzorce_ksiegowan_pozycjeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(wzorce_ksiegowan_pozycjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.wzorce_ksiegowan_pozycjeRowChangedEvent) Is Nothing) Then
                RaiseEvent wzorce_ksiegowan_pozycjeRowChanged(Me, New wzorce_ksiegowan_pozycjeRowChangeEvent(CType(e.Row,wzorce_ksiegowan_pozycjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.wzorce_ksiegowan_pozycjeRowChangingEvent) Is Nothing) Then
                RaiseEvent wzorce_ksiegowan_pozycjeRowChanging(Me, New wzorce_ksiegowan_pozycjeRowChangeEvent(CType(e.Row,wzorce_ksiegowan_pozycjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.wzorce_ksiegowan_pozycjeRowDeletedEvent) Is Nothing) Then
                RaiseEvent wzorce_ksiegowan_pozycjeRowDeleted(Me, New wzorce_ksiegowan_pozycjeRowChangeEvent(CType(e.Row,wzorce_ksiegowan_pozycjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.wzorce_ksiegowan_pozycjeRowDeletingEvent) Is Nothing) Then
                RaiseEvent wzorce_ksiegowan_pozycjeRowDeleting(Me, New wzorce_ksiegowan_pozycjeRowChangeEvent(CType(e.Row,wzorce_ksiegowan_pozycjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removewzorce_ksiegowan_pozycjeRow(ByVal row As wzorce_ksiegowan_pozycjeRow)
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
            attribute2.FixedValue = "wzorce_ksiegowan_pozycjeDataTable"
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
    Partial Public Class fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
        
        Private columnid_wzorzec_ksiegowania_pozycja As Global.System.Data.DataColumn
        
        Private columnid_miejsce As Global.System.Data.DataColumn
        
        Private columnid_operacja As Global.System.Data.DataColumn
        
        Private columnid_wzorzec_ksiegowania As Global.System.Data.DataColumn
        
        Private columnsymbol_miejsca As Global.System.Data.DataColumn
        
        Private columnnazwa_miejsca As Global.System.Data.DataColumn
        
        Private columnnumer_magazynu As Global.System.Data.DataColumn
        
        Private columnid_baza As Global.System.Data.DataColumn
        
        Private columninfiks_xx As Global.System.Data.DataColumn
        
        Private columnsymbol_operacji As Global.System.Data.DataColumn
        
        Private columnnazwa_operacji As Global.System.Data.DataColumn
        
        Private columndziennik As Global.System.Data.DataColumn
        
        Private columnrejestr As Global.System.Data.DataColumn
        
        Private columninfiks_yy As Global.System.Data.DataColumn
        
        Private columnsymbol_wzorca_ksiegowania As Global.System.Data.DataColumn
        
        Private columnnazwa_wzorca_ksiegowania As Global.System.Data.DataColumn
        
        Private columnkierunek As Global.System.Data.DataColumn
        
        Private columnstrona As Global.System.Data.DataColumn
        
        Private columnkonto As Global.System.Data.DataColumn
        
        Private columnsymbol_elementu_kwota As Global.System.Data.DataColumn
        
        Private columnnazwa_elementu_kwota As Global.System.Data.DataColumn
        
        Private columnsymbol_elementu_tresc As Global.System.Data.DataColumn
        
        Private columnnazwa_elementu_tresc As Global.System.Data.DataColumn
        
        Private columnsymbol_elementu_uwagi As Global.System.Data.DataColumn
        
        Private columnnazwa_elementu_uwagi As Global.System.Data.DataColumn
        
        Private columnkonto_istnieje As Global.System.Data.DataColumn
        
        Private columnsymbol_elementu_warunek As Global.System.Data.DataColumn
        
        Private columnnazwa_elementu_warunek As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_dekretowanie_wzorce_ksiegowania_dekrety"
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
        Public ReadOnly Property id_wzorzec_ksiegowania_pozycjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_wzorzec_ksiegowania_pozycja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_miejsceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_miejsce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_operacjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_operacja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_wzorzec_ksiegowaniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_wzorzec_ksiegowania
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_miejscaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_miejsca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_miejscaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_miejsca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numer_magazynuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumer_magazynu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_bazaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_baza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property infiks_xxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninfiks_xx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_operacjiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_operacji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_operacjiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_operacji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dziennikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndziennik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rejestrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrejestr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property infiks_yyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninfiks_yy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_wzorca_ksiegowaniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_wzorca_ksiegowania
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_wzorca_ksiegowaniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_wzorca_ksiegowania
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kierunekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkierunek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stronaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_elementu_kwotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_elementu_kwota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_elementu_kwotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_elementu_kwota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_elementu_trescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_elementu_tresc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_elementu_trescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_elementu_tresc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_elementu_uwagiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_elementu_uwagi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_elementu_uwagiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_elementu_uwagi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property konto_istniejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkonto_istnieje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbol_elementu_warunekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol_elementu_warunek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_elementu_warunekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_elementu_warunek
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_dekretowanie_wzorce_ksiegowania_dekretyRow
            Get
                Return CType(Me.Rows(index),fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wzorce_ksiegowania_dekretyRowChanging As fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEventHandler
        
    End Class
    
End Class
