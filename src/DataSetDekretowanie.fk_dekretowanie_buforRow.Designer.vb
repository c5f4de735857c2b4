Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class arkusz_kontrolnyDataTable
        Inherits Global.System.Data.TypedTableBase(Of arkusz_kontrolnyRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event arkusz_kontrolnyRowChanged As arkusz_kontrolnyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event arkusz_kontrolnyRowDeleting As arkusz_kontrolnyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event arkusz_kontrolnyRowDeleted As arkusz_kontrolnyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addarkusz_kontrolnyRow(ByVal row As arkusz_kontrolnyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addarkusz_kontrolnyRow(ByVal id_stawka_vat As Integer, ByVal ilosc As Decimal, ByVal cena_zakupu As Decimal, ByVal cena_detaliczna As Decimal, ByVal netto As Decimal, ByVal vat As Decimal, ByVal brutto As Decimal, ByVal detaliczna As Decimal, ByVal vat_detaliczny As Decimal, ByVal marza As Decimal, ByVal procent As Decimal, ByVal ilosc_w_opakowaniu As Decimal) As arkusz_kontrolnyRow
            Dim rowarkusz_kontrolnyRow As arkusz_kontrolnyRow = CType(Me.NewRow,arkusz_kontrolnyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_stawka_vat, ilosc, cena_zakupu, cena_detaliczna, netto, vat, brutto, detaliczna, vat_detaliczny, marza, procent, ilosc_w_opakowaniu}
            rowarkusz_kontrolnyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowarkusz_kontrolnyRow)
            Return rowarkusz_kontrolnyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_arkusz_kontrolny(ByVal id_arkusz_kontrolny As Integer) As arkusz_kontrolnyRow
            Return CType(Me.Rows.Find(New Object() {id_arkusz_kontrolny}),arkusz_kontrolnyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As arkusz_kontrolnyDataTable = CType(MyBase.Clone,arkusz_kontrolnyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New arkusz_kontrolnyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_arkusz_kontrolny = MyBase.Columns("id_arkusz_kontrolny")
            Me.columnid_stawka_vat = MyBase.Columns("id_stawka_vat")
            Me.columnilosc = MyBase.Columns("ilosc")
            Me.columncena_zakupu = MyBase.Columns("cena_zakupu")
            Me.columncena_detaliczna = MyBase.Columns("cena_detaliczna")
            Me.columnnetto = MyBase.Columns("netto")
            Me.columnvat = MyBase.Columns("vat")
            Me.columnbrutto = MyBase.Columns("brutto")
            Me.columndetaliczna = MyBase.Columns("detaliczna")
            Me.columnvat_detaliczny = MyBase.Columns("vat_detaliczny")
            Me.columnmarza = MyBase.Columns("marza")
            Me.columnprocent = MyBase.Columns("procent")
            Me.columnilosc_w_opakowaniu = MyBase.Columns("ilosc_w_opakowaniu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_arkusz_kontrolny = New Global.System.Data.DataColumn("id_arkusz_kontrolny", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_arkusz_kontrolny)
            Me.columnid_stawka_vat = New Global.System.Data.DataColumn("id_stawka_vat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_stawka_vat)
            Me.columnilosc = New Global.System.Data.DataColumn("ilosc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnilosc)
            Me.columncena_zakupu = New Global.System.Data.DataColumn("cena_zakupu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncena_zakupu)
            Me.columncena_detaliczna = New Global.System.Data.DataColumn("cena_detaliczna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncena_detaliczna)
            Me.columnnetto = New Global.System.Data.DataColumn("netto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnetto)
            Me.columnvat = New Global.System.Data.DataColumn("vat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat)
            Me.columnbrutto = New Global.System.Data.DataColumn("brutto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrutto)
            Me.columndetaliczna = New Global.System.Data.DataColumn("detaliczna", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetaliczna)
            Me.columnvat_detaliczny = New Global.System.Data.DataColumn("vat_detaliczny", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_detaliczny)
            Me.columnmarza = New Global.System.Data.DataColumn("marza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarza)
            Me.columnprocent = New Global.System.Data.DataColumn("procent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocent)
            Me.columnilosc_w_opakowaniu = New Global.System.Data.DataColumn("ilosc_w_opakowaniu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnilosc_w_opakowaniu)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_arkusz_kontrolny}, true))
            Me.columnid_arkusz_kontrolny.AutoIncrement = true
            Me.columnid_arkusz_kontrolny.AutoIncrementSeed = -1
            Me.columnid_arkusz_kontrolny.AutoIncrementStep = -1
            Me.columnid_arkusz_kontrolny.AllowDBNull = false
            Me.columnid_arkusz_kontrolny.Unique = true
            Me.columnid_stawka_vat.AllowDBNull = false
            Me.columnilosc.AllowDBNull = false
            Me.columnilosc.DefaultValue = CType(0,Decimal)
            Me.columncena_zakupu.AllowDBNull = false
            Me.columncena_zakupu.DefaultValue = CType(0,Decimal)
            Me.columncena_detaliczna.AllowDBNull = false
            Me.columncena_detaliczna.DefaultValue = CType(0,Decimal)
            Me.columnnetto.AllowDBNull = false
            Me.columnnetto.DefaultValue = CType(0,Decimal)
            Me.columnvat.AllowDBNull = false
            Me.columnvat.DefaultValue = CType(0,Decimal)
            Me.columnbrutto.AllowDBNull = false
            Me.columnbrutto.DefaultValue = CType(0,Decimal)
            Me.columndetaliczna.AllowDBNull = false
            Me.columndetaliczna.DefaultValue = CType(0,Decimal)
            Me.columnvat_detaliczny.AllowDBNull = false
            Me.columnvat_detaliczny.DefaultValue = CType(0,Decimal)
            Me.columnmarza.AllowDBNull = false
            Me.columnmarza.DefaultValue = CType(0,Decimal)
            Me.columnprocent.AllowDBNull = false
            Me.columnprocent.DefaultValue = CType(0,Decimal)
            Me.columnilosc_w_opakowaniu.AllowDBNull = false
            Me.columnilosc_w_opakowaniu.DefaultValue = CType(1,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newarkusz_kontrolnyRow() As arkusz_kontrolnyRow
            Return CType(Me.NewRow,arkusz_kontrolnyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New arkusz_kontrolnyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(arkusz_kontrolnyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.arkusz_kontrolnyRowChangedEvent) Is Nothing) Then
                RaiseEvent arkusz_kontrolnyRowChanged(Me, New arkusz_kontrolnyRowChangeEvent(CType(e.Row,arkusz_kontrolnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.arkusz_kontrolnyRowChangingEvent) Is Nothing) Then
                RaiseEvent arkusz_kontrolnyRowChanging(Me, New arkusz_kontrolnyRowChangeEvent(CType(e.Row,arkusz_kontrolnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.arkusz_kontrolnyRowDeletedEvent) Is Nothing) Then
                RaiseEvent arkusz_kontrolnyRowDeleted(Me, New arkusz_kontrolnyRowChangeEvent(CType(e.Row,arkusz_kontrolnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.arkusz_kontrolnyRowDeletingEvent) Is Nothing) Then
                RaiseEvent arkusz_kontrolnyRowDeleting(Me, New arkusz_kontrolnyRowChangeEvent(CType(e.Row,arkusz_kontrolnyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removearkusz_kontrolnyRow(ByVal row As arkusz_kontrolnyRow)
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
            attribute2.FixedValue = "arkusz_kontrolnyDataTable"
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
    Partial Public Class fk_dekretowanie_buforRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_dekretowanie_bufor As fk_dekretowanie_buforDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_dekretowanie_bufor = CType(Me.Table,fk_dekretowanie_buforDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_wykonania_dekretu() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.data_wykonania_dekretuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_wykonania_dekretu' in table 'fk_dekretowanie_bufor' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.data_wykonania_dekretuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_dekretu() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.nazwa_dekretuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_dekretu' in table 'fk_dekretowanie_bufor' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.nazwa_dekretuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_od() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.data_odColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_od' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.data_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_do() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.data_doColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_do' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.data_doColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.dziennikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dziennik' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property slownik() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.slownikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slownik' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.slownikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property info() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'info' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pozycja() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.pozycjaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pozycja' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.pozycjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_wn() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.konto_wnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_wn' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.konto_wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_ma() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.konto_maColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_ma' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.konto_maColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
