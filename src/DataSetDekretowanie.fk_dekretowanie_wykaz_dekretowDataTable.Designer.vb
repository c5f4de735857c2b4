Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_dekretowanie_buforDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_dekretowanie_buforRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_buforRowDeleted As fk_dekretowanie_buforRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_dekretowanie_buforRow(ByVal row As fk_dekretowanie_buforRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_dekretowanie_buforRow(ByVal data_wykonania_dekretu As Date, ByVal nazwa_dekretu As String, ByVal data_od As Date, ByVal data_do As Date, ByVal dziennik As String, ByVal slownik As String, ByVal info As String, ByVal pozycja As Integer, ByVal konto_wn As String, ByVal konto_ma As String, ByVal kwota As Decimal, ByVal data As Date, ByVal termin As Date, ByVal podstawa As String, ByVal uwagi As String, ByVal nazwa_kontrahenta As String, ByVal kod_pocztowy As String, ByVal miejscowosc As String, ByVal adres As String, ByVal nip As String, ByVal konto_bankowe As String, ByVal kwota_waluty As Decimal, ByVal operacja As String, ByVal referencje As String, ByVal komentarz As String, ByVal nazwa_operacji As String, ByVal waluta As String, ByVal kurs As Decimal) As fk_dekretowanie_buforRow
            Dim row1 As fk_dekretowanie_buforRow = CType(Me.NewRow,fk_dekretowanie_buforRow)
            Dim columnValuesArray() As Object = New Object() {data_wykonania_dekretu, nazwa_dekretu, data_od, data_do, dziennik, slownik, info, pozycja, konto_wn, konto_ma, kwota, data, termin, podstawa, uwagi, nazwa_kontrahenta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe, kwota_waluty, operacja, referencje, komentarz, nazwa_operacji, Nothing, waluta, kurs}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_dekretowanie_buforDataTable = CType(MyBase.Clone,fk_dekretowanie_buforDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_dekretowanie_buforDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columndata_wykonania_dekretu = MyBase.Columns("data_wykonania_dekretu")
            Me.columnnazwa_dekretu = MyBase.Columns("nazwa_dekretu")
            Me.columndata_od = MyBase.Columns("data_od")
            Me.columndata_do = MyBase.Columns("data_do")
            Me.columndziennik = MyBase.Columns("dziennik")
            Me.columnslownik = MyBase.Columns("slownik")
            Me.columninfo = MyBase.Columns("info")
            Me.columnpozycja = MyBase.Columns("pozycja")
            Me.columnkonto_wn = MyBase.Columns("konto_wn")
            Me.columnkonto_ma = MyBase.Columns("konto_ma")
            Me.columnkwota = MyBase.Columns("kwota")
            Me.columndata = MyBase.Columns("data")
            Me.columntermin = MyBase.Columns("termin")
            Me.columnpodstawa = MyBase.Columns("podstawa")
            Me.columnuwagi = MyBase.Columns("uwagi")
            Me.columnnazwa_kontrahenta = MyBase.Columns("nazwa_kontrahenta")
            Me.columnkod_pocztowy = MyBase.Columns("kod_pocztowy")
            Me.columnmiejscowosc = MyBase.Columns("miejscowosc")
            Me.columnadres = MyBase.Columns("adres")
            Me.columnnip = MyBase.Columns("nip")
            Me.columnkonto_bankowe = MyBase.Columns("konto_bankowe")
            Me.columnkwota_waluty = MyBase.Columns("kwota_waluty")
            Me.columnoperacja = MyBase.Columns("operacja")
            Me.columnreferencje = MyBase.Columns("referencje")
            Me.columnkomentarz = MyBase.Columns("komentarz")
            Me.columnnazwa_operacji = MyBase.Columns("nazwa_operacji")
            Me.columnid_dekretowanie_bufor = MyBase.Columns("id_dekretowanie_bufor")
            Me.columnwaluta = MyBase.Columns("waluta")
            Me.columnkurs = MyBase.Columns("kurs")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columndata_wykonania_dekretu = New Global.System.Data.DataColumn("data_wykonania_dekretu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_wykonania_dekretu)
            Me.columnnazwa_dekretu = New Global.System.Data.DataColumn("nazwa_dekretu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_dekretu)
            Me.columndata_od = New Global.System.Data.DataColumn("data_od", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_od)
            Me.columndata_do = New Global.System.Data.DataColumn("data_do", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_do)
            Me.columndziennik = New Global.System.Data.DataColumn("dziennik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndziennik)
            Me.columnslownik = New Global.System.Data.DataColumn("slownik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslownik)
            Me.columninfo = New Global.System.Data.DataColumn("info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninfo)
            Me.columnpozycja = New Global.System.Data.DataColumn("pozycja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpozycja)
            Me.columnkonto_wn = New Global.System.Data.DataColumn("konto_wn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_wn)
            Me.columnkonto_ma = New Global.System.Data.DataColumn("konto_ma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_ma)
            Me.columnkwota = New Global.System.Data.DataColumn("kwota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkwota)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columntermin = New Global.System.Data.DataColumn("termin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntermin)
            Me.columnpodstawa = New Global.System.Data.DataColumn("podstawa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpodstawa)
            Me.columnuwagi = New Global.System.Data.DataColumn("uwagi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuwagi)
            Me.columnnazwa_kontrahenta = New Global.System.Data.DataColumn("nazwa_kontrahenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_kontrahenta)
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
            Me.columnkwota_waluty = New Global.System.Data.DataColumn("kwota_waluty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkwota_waluty)
            Me.columnoperacja = New Global.System.Data.DataColumn("operacja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoperacja)
            Me.columnreferencje = New Global.System.Data.DataColumn("referencje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferencje)
            Me.columnkomentarz = New Global.System.Data.DataColumn("komentarz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkomentarz)
            Me.columnnazwa_operacji = New Global.System.Data.DataColumn("nazwa_operacji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_operacji)
            Me.columnid_dekretowanie_bufor = New Global.System.Data.DataColumn("id_dekretowanie_bufor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_dekretowanie_bufor)
            Me.columnwaluta = New Global.System.Data.DataColumn("waluta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwaluta)
            Me.columnkurs = New Global.System.Data.DataColumn("kurs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkurs)
            Me.columnnazwa_dekretu.MaxLength = 50
            Me.columndziennik.MaxLength = 5
            Me.columnslownik.MaxLength = 5
            Me.columninfo.MaxLength = 50
            Me.columnkonto_wn.MaxLength = 15
            Me.columnkonto_ma.MaxLength = 15
            Me.columnpodstawa.MaxLength = 20
            Me.columnuwagi.MaxLength = 60
            Me.columnnazwa_kontrahenta.MaxLength = 70
            Me.columnkod_pocztowy.MaxLength = 6
            Me.columnmiejscowosc.MaxLength = 50
            Me.columnadres.MaxLength = 50
            Me.columnnip.MaxLength = 20
            Me.columnkonto_bankowe.MaxLength = 50
            Me.columnoperacja.MaxLength = 20
            Me.columnreferencje.MaxLength = 100
            Me.columnkomentarz.MaxLength = 250
            Me.columnnazwa_operacji.MaxLength = 50
            Me.columnid_dekretowanie_bufor.AutoIncrement = true
            Me.columnid_dekretowanie_bufor.AllowDBNull = false
            Me.columnid_dekretowanie_bufor.ReadOnly = true
            Me.columnwaluta.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_dekretowanie_buforRow() As fk_dekretowanie_buforRow
            Return CType(Me.NewRow,fk_dekretowanie_buforRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_dekretowanie_buforRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_dekretowanie_buforRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fk_dekretowanie_buforRowChanged(Me, New fk_dekretowanie_buforRowChangeEvent(CType(e.Row,fk_dekretowanie_buforRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fk_dekretowanie_buforRowChanging(Me, New fk_dekretowanie_buforRowChangeEvent(CType(e.Row,fk_dekretowanie_buforRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fk_dekretowanie_buforRowDeleted(Me, New fk_dekretowanie_buforRowChangeEvent(CType(e.Row,fk_dekretowanie_buforRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fk_dekretowanie_buforRowDeleting(Me, New fk_dekretowanie_buforRowChangeEvent(CType(e.Row,fk_dekretowanie_buforRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_dekretowanie_buforRow(ByVal row As fk_dekretowanie_buforRow)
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
            attribute2.FixedValue = "fk_dekretowanie_buforDataTable"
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
    Partial Public Class fk_dekretowanie_wykaz_dekretowDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_dekretowanie_wykaz_dekretowRow)
        
        Private columntytul As Global.System.Data.DataColumn
        
        Private columnnazwa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_dekretowanie_wykaz_dekretow"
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
        Public ReadOnly Property tytulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntytul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_dekretowanie_wykaz_dekretowRow
            Get
                Return CType(Me.Rows(index),fk_dekretowanie_wykaz_dekretowRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wykaz_dekretowRowChanging As fk_dekretowanie_wykaz_dekretowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wykaz_dekretowRowChanged As fk_dekretowanie_wykaz_dekretowRowChangeEventHandler
        
    End Class
    
End Class
