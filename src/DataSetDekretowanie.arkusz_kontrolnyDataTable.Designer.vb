Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class fk_dekretowanie_wykaz_atrybutowDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_dekretowanie_wykaz_atrybutowRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wykaz_atrybutowRowChanged As fk_dekretowanie_wykaz_atrybutowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wykaz_atrybutowRowDeleting As fk_dekretowanie_wykaz_atrybutowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wykaz_atrybutowRowDeleted As fk_dekretowanie_wykaz_atrybutowRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_dekretowanie_wykaz_atrybutowRow(ByVal row As fk_dekretowanie_wykaz_atrybutowRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_dekretowanie_wykaz_atrybutowRow(ByVal konto As String, ByVal rodzaj_atrybutu As String, ByVal atrybut As String, ByVal nazwa_konta As String, ByVal kod_pocztowy As String, ByVal miejscowosc As String, ByVal adres As String, ByVal nip As String, ByVal konto_bankowe As String, ByVal komentarz As String) As fk_dekretowanie_wykaz_atrybutowRow
            Dim rowfk_dekretowanie_wykaz_atrybutowRow As fk_dekretowanie_wykaz_atrybutowRow = CType(Me.NewRow,fk_dekretowanie_wykaz_atrybutowRow)
            Dim columnValuesArray() As Object = New Object() {konto, rodzaj_atrybutu, atrybut, nazwa_konta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe, komentarz}
            rowfk_dekretowanie_wykaz_atrybutowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_dekretowanie_wykaz_atrybutowRow)
            Return rowfk_dekretowanie_wykaz_atrybutowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_dekretowanie_wykaz_atrybutowDataTable = CType(MyBase.Clone,fk_dekretowanie_wykaz_atrybutowDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_dekretowanie_wykaz_atrybutowDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkonto = MyBase.Columns("konto")
            Me.columnrodzaj_atrybutu = MyBase.Columns("rodzaj_atrybutu")
            Me.columnatrybut = MyBase.Columns("atrybut")
            Me.columnnazwa_konta = MyBase.Columns("nazwa_konta")
            Me.columnkod_pocztowy = MyBase.Columns("kod_pocztowy")
            Me.columnmiejscowosc = MyBase.Columns("miejscowosc")
            Me.columnadres = MyBase.Columns("adres")
            Me.columnnip = MyBase.Columns("nip")
            Me.columnkonto_bankowe = MyBase.Columns("konto_bankowe")
            Me.columnkomentarz = MyBase.Columns("komentarz")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnrodzaj_atrybutu = New Global.System.Data.DataColumn("rodzaj_atrybutu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrodzaj_atrybutu)
            Me.columnatrybut = New Global.System.Data.DataColumn("atrybut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatrybut)
            Me.columnnazwa_konta = New Global.System.Data.DataColumn("nazwa_konta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_konta)
            Me.columnkod_pocztowy = New Global.System.Data.DataColumn("kod_pocztowy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkod_pocztowy)
            Me.columnmiejscowosc = New Global.System.Data.DataColumn("miejscowosc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiejscowosc)
            Me.columnadres = New Global.System.Data.DataColumn("adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadres)
            Me.columnnip = New Global.System.Data.DataColumn("nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnip)
            Me.columnkonto_bankowe = New Global.System.Data.DataColumn("konto_bankowe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_bankowe)
            Me.columnkomentarz = New Global.System.Data.DataColumn("komentarz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkomentarz)
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 15
            Me.columnrodzaj_atrybutu.AllowDBNull = false
            Me.columnrodzaj_atrybutu.MaxLength = 20
            Me.columnatrybut.AllowDBNull = false
            Me.columnatrybut.MaxLength = 250
            Me.columnnazwa_konta.AllowDBNull = false
            Me.columnnazwa_konta.MaxLength = 70
            Me.columnkod_pocztowy.AllowDBNull = false
            Me.columnkod_pocztowy.MaxLength = 6
            Me.columnmiejscowosc.AllowDBNull = false
            Me.columnmiejscowosc.MaxLength = 50
            Me.columnadres.AllowDBNull = false
            Me.columnadres.MaxLength = 50
            Me.columnnip.AllowDBNull = false
            Me.columnnip.MaxLength = 20
            Me.columnkonto_bankowe.AllowDBNull = false
            Me.columnkonto_bankowe.MaxLength = 50
            Me.columnkomentarz.AllowDBNull = false
            Me.columnkomentarz.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_dekretowanie_wykaz_atrybutowRow() As fk_dekretowanie_wykaz_atrybutowRow
            Return CType(Me.NewRow,fk_dekretowanie_wykaz_atrybutowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_dekretowanie_wykaz_atrybutowRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_dekretowanie_wykaz_atrybutowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fk_dekretowanie_wykaz_atrybutowRowChanged(Me, New fk_dekretowanie_wykaz_atrybutowRowChangeEvent(CType(e.Row,fk_dekretowanie_wykaz_atrybutowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fk_dekretowanie_wykaz_atrybutowRowChanging(Me, New fk_dekretowanie_wykaz_atrybutowRowChangeEvent(CType(e.Row,fk_dekretowanie_wykaz_atrybutowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fk_dekretowanie_wykaz_atrybutowRowDeleted(Me, New fk_dekretowanie_wykaz_atrybutowRowChangeEvent(CType(e.Row,fk_dekretowanie_wykaz_atrybutowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fk_dekretowanie_wykaz_atrybutowRowDeleting(Me, New fk_dekretowanie_wykaz_atrybutowRowChangeEvent(CType(e.Row,fk_dekretowanie_wykaz_atrybutowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_dekretowanie_wykaz_atrybutowRow(ByVal row As fk_dekretowanie_wykaz_atrybutowRow)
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
            attribute2.FixedValue = "fk_dekretowanie_wykaz_atrybutowDataTable"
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
    Partial Public Class arkusz_kontrolnyDataTable
        Inherits Global.System.Data.TypedTableBase(Of arkusz_kontrolnyRow)
        
        Private columnid_arkusz_kontrolny As Global.System.Data.DataColumn
        
        Private columnid_stawka_vat As Global.System.Data.DataColumn
        
        Private columnilosc As Global.System.Data.DataColumn
        
        Private columncena_zakupu As Global.System.Data.DataColumn
        
        Private columncena_detaliczna As Global.System.Data.DataColumn
        
        Private columnnetto As Global.System.Data.DataColumn
        
        Private columnvat As Global.System.Data.DataColumn
        
        Private columnbrutto As Global.System.Data.DataColumn
        
        Private columndetaliczna As Global.System.Data.DataColumn
        
        Private columnvat_detaliczny As Global.System.Data.DataColumn
        
        Private columnmarza As Global.System.Data.DataColumn
        
        Private columnprocent As Global.System.Data.DataColumn
        
        Private columnilosc_w_opakowaniu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "arkusz_kontrolny"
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
        Public ReadOnly Property id_arkusz_kontrolnyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_arkusz_kontrolny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_stawka_vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_stawka_vat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iloscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnilosc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cena_zakupuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncena_zakupu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cena_detalicznaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncena_detaliczna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property detalicznaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetaliczna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vat_detalicznyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_detaliczny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property procentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ilosc_w_opakowaniuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnilosc_w_opakowaniu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As arkusz_kontrolnyRow
            Get
                Return CType(Me.Rows(index),arkusz_kontrolnyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event arkusz_kontrolnyRowChanging As arkusz_kontrolnyRowChangeEventHandler
        
    End Class
    
End Class
