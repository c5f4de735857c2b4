Option Strict Off
Option Explicit On

Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_pkDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_pkRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_pkRowChanging As fk_wydruk_pkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_pkRowChanged As fk_wydruk_pkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_pkRowDeleting As fk_wydruk_pkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_pkRowDeleted As fk_wydruk_pkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_wydruk_pkRow(ByVal row As fk_wydruk_pkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_wydruk_pkRow(ByVal id_dokument As Integer, ByVal dziennik As String, ByVal numer_dokumentu As Integer, ByVal numer_pozycji As Integer, ByVal data_dokumentu As Date, ByVal konto_wn As String, ByVal konto_ma As String, ByVal kwota As Decimal, ByVal wn As Decimal, ByVal ma As Decimal, ByVal kierunek As String, ByVal tresc As String, ByVal uwagi As String, ByVal tekst As String, ByVal lp As Long) As fk_wydruk_pkRow
            Dim rowfk_wydruk_pkRow As fk_wydruk_pkRow = CType(Me.NewRow,fk_wydruk_pkRow)
            Dim columnValuesArray() As Object = New Object() {id_dokument, dziennik, numer_dokumentu, numer_pozycji, data_dokumentu, konto_wn, konto_ma, kwota, wn, ma, kierunek, tresc, uwagi, tekst, lp}
            rowfk_wydruk_pkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wydruk_pkRow)
            Return rowfk_wydruk_pkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wydruk_pkDataTable = CType(MyBase.Clone,fk_wydruk_pkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wydruk_pkDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_dokument = MyBase.Columns("id_dokument")
            Me.columndziennik = MyBase.Columns("dziennik")
            Me.columnnumer_dokumentu = MyBase.Columns("numer_dokumentu")
            Me.columnnumer_pozycji = MyBase.Columns("numer_pozycji")
            Me.columndata_dokumentu = MyBase.Columns("data_dokumentu")
            Me.columnkonto_wn = MyBase.Columns("konto_wn")
            Me.columnkonto_ma = MyBase.Columns("konto_ma")
            Me.columnkwota = MyBase.Columns("kwota")
            Me.columnwn = MyBase.Columns("wn")
            Me.columnma = MyBase.Columns("ma")
            Me.columnkierunek = MyBase.Columns("kierunek")
            Me.columntresc = MyBase.Columns("tresc")
            Me.columnuwagi = MyBase.Columns("uwagi")
            Me.columntekst = MyBase.Columns("tekst")
            Me.columnlp = MyBase.Columns("lp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_dokument = New Global.System.Data.DataColumn("id_dokument", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_dokument)
            Me.columndziennik = New Global.System.Data.DataColumn("dziennik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndziennik)
            Me.columnnumer_dokumentu = New Global.System.Data.DataColumn("numer_dokumentu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_dokumentu)
            Me.columnnumer_pozycji = New Global.System.Data.DataColumn("numer_pozycji", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_pozycji)
            Me.columndata_dokumentu = New Global.System.Data.DataColumn("data_dokumentu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_dokumentu)
            Me.columnkonto_wn = New Global.System.Data.DataColumn("konto_wn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_wn)
            Me.columnkonto_ma = New Global.System.Data.DataColumn("konto_ma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_ma)
            Me.columnkwota = New Global.System.Data.DataColumn("kwota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkwota)
            Me.columnwn = New Global.System.Data.DataColumn("wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwn)
            Me.columnma = New Global.System.Data.DataColumn("ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnma)
            Me.columnkierunek = New Global.System.Data.DataColumn("kierunek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkierunek)
            Me.columntresc = New Global.System.Data.DataColumn("tresc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntresc)
            Me.columnuwagi = New Global.System.Data.DataColumn("uwagi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuwagi)
            Me.columntekst = New Global.System.Data.DataColumn("tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntekst)
            Me.columnlp = New Global.System.Data.DataColumn("lp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp)
            Me.columnid_dokument.AllowDBNull = false
            Me.columndziennik.AllowDBNull = false
            Me.columndziennik.MaxLength = 5
            Me.columnnumer_dokumentu.AllowDBNull = false
            Me.columnnumer_pozycji.AllowDBNull = false
            Me.columndata_dokumentu.AllowDBNull = false
            Me.columnkonto_wn.AllowDBNull = false
            Me.columnkonto_wn.MaxLength = 15
            Me.columnkonto_ma.AllowDBNull = false
            Me.columnkonto_ma.MaxLength = 15
            Me.columnkwota.AllowDBNull = false
            Me.columnwn.AllowDBNull = false
            Me.columnma.AllowDBNull = false
            Me.columnkierunek.MaxLength = 1
            Me.columntresc.MaxLength = 40
            Me.columnuwagi.MaxLength = 60
            Me.columntekst.ReadOnly = true
            Me.columntekst.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wydruk_pkRow() As fk_wydruk_pkRow
            Return CType(Me.NewRow,fk_wydruk_pkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wydruk_pkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wydruk_pkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wydruk_pkRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_pkRowChanged(Me, New fk_wydruk_pkRowChangeEvent(CType(e.Row,fk_wydruk_pkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wydruk_pkRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_pkRowChanging(Me, New fk_wydruk_pkRowChangeEvent(CType(e.Row,fk_wydruk_pkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wydruk_pkRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_pkRowDeleted(Me, New fk_wydruk_pkRowChangeEvent(CType(e.Row,fk_wydruk_pkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wydruk_pkRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_pkRowDeleting(Me, New fk_wydruk_pkRowChangeEvent(CType(e.Row,fk_wydruk_pkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wydruk_pkRow(ByVal row As fk_wydruk_pkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetDzienniki = New DataSetDzienniki()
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
            attribute2.FixedValue = "fk_wydruk_pkDataTable"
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
    Public Class fk_wydruk_dekretow_z_dziennikaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_dekretow_z_dziennika As fk_wydruk_dekretow_z_dziennikaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_dekretow_z_dziennika = CType(Me.Table,fk_wydruk_dekretow_z_dziennikaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dziennik() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_dekretow_z_dziennika.id_dziennikColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_dekretow_z_dziennika.id_dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_dekretow_z_dziennika.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_dekretow_z_dziennika.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_dekretow_z_dziennika.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_dekretow_z_dziennika.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dekretow_z_dziennika.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_wydruk_dekretow_z_dziennika' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dekretow_z_dziennika.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dekretow_z_dziennika.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_wydruk_dekretow_z_dziennika' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dekretow_z_dziennika.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dekretow_z_dziennika.saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo' in table 'fk_wydruk_dekretow_z_dziennika' is DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dekretow_z_dziennika.saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dekretow_z_dziennika.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_dekretow_z_dziennika' is DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dekretow_z_dziennika.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dekretow_z_dziennika.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_wydruk_dekretow_z_dziennika.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dekretow_z_dziennika.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_wydruk_dekretow_z_dziennika.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaldoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dekretow_z_dziennika.saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaldoNull()
            Me(Me.tablefk_wydruk_dekretow_z_dziennika.saldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dekretow_z_dziennika.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_dekretow_z_dziennika.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_dziennikowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_dziennikow As fk_wydruk_dziennikowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_dziennikow = CType(Me.Table,fk_wydruk_dziennikowDataTable)
        End Sub
        
    End Class
    
End Class
