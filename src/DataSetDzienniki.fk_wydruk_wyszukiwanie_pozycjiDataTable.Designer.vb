Option Strict Off
Option Explicit On

Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ukryteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnukryte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dokumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndokument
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow
            Get
                Return CType(Me.Rows(index),fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChanging As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChanged As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowDeleting As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowDeleted As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow(ByVal row As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow( _
                    ByVal konto As String,  _
                    ByVal typ As Integer,  _
                    ByVal nazwa As String,  _
                    ByVal obroty_wn_p As Decimal,  _
                    ByVal obroty_ma_p As Decimal,  _
                    ByVal dziennik As String,  _
                    ByVal numer_dokumentu As Integer,  _
                    ByVal numer_pozycji As Integer,  _
                    ByVal data_dokumentu As Global.System.DateTime,  _
                    ByVal termin_platnosci As Global.System.DateTime,  _
                    ByVal obroty_wn_m As Decimal,  _
                    ByVal obroty_ma_m As Decimal,  _
                    ByVal kierunek As String,  _
                    ByVal tresc As String,  _
                    ByVal uwagi As String,  _
                    ByVal liczba As Integer,  _
                    ByVal ukryte As Integer,  _
                    ByVal dokument As String) As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow
            Dim rowfk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow = CType(Me.NewRow,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
            Dim columnValuesArray() As Object = New Object() {konto, typ, nazwa, obroty_wn_p, obroty_ma_p, dziennik, numer_dokumentu, numer_pozycji, data_dokumentu, termin_platnosci, obroty_wn_m, obroty_ma_m, kierunek, tresc, uwagi, liczba, ukryte, dokument}
            rowfk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
            Return rowfk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable = CType(MyBase.Clone,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkonto = MyBase.Columns("konto")
            Me.columntyp = MyBase.Columns("typ")
            Me.columnnazwa = MyBase.Columns("nazwa")
            Me.columnobroty_wn_p = MyBase.Columns("obroty_wn_p")
            Me.columnobroty_ma_p = MyBase.Columns("obroty_ma_p")
            Me.columndziennik = MyBase.Columns("dziennik")
            Me.columnnumer_dokumentu = MyBase.Columns("numer_dokumentu")
            Me.columnnumer_pozycji = MyBase.Columns("numer_pozycji")
            Me.columndata_dokumentu = MyBase.Columns("data_dokumentu")
            Me.columntermin_platnosci = MyBase.Columns("termin_platnosci")
            Me.columnobroty_wn_m = MyBase.Columns("obroty_wn_m")
            Me.columnobroty_ma_m = MyBase.Columns("obroty_ma_m")
            Me.columnkierunek = MyBase.Columns("kierunek")
            Me.columntresc = MyBase.Columns("tresc")
            Me.columnuwagi = MyBase.Columns("uwagi")
            Me.columnliczba = MyBase.Columns("liczba")
            Me.columnukryte = MyBase.Columns("ukryte")
            Me.columndokument = MyBase.Columns("dokument")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columntyp = New Global.System.Data.DataColumn("typ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntyp)
            Me.columnnazwa = New Global.System.Data.DataColumn("nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa)
            Me.columnobroty_wn_p = New Global.System.Data.DataColumn("obroty_wn_p", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobroty_wn_p)
            Me.columnobroty_ma_p = New Global.System.Data.DataColumn("obroty_ma_p", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobroty_ma_p)
            Me.columndziennik = New Global.System.Data.DataColumn("dziennik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndziennik)
            Me.columnnumer_dokumentu = New Global.System.Data.DataColumn("numer_dokumentu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_dokumentu)
            Me.columnnumer_pozycji = New Global.System.Data.DataColumn("numer_pozycji", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_pozycji)
            Me.columndata_dokumentu = New Global.System.Data.DataColumn("data_dokumentu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_dokumentu)
            Me.columntermin_platnosci = New Global.System.Data.DataColumn("termin_platnosci", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntermin_platnosci)
            Me.columnobroty_wn_m = New Global.System.Data.DataColumn("obroty_wn_m", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobroty_wn_m)
            Me.columnobroty_ma_m = New Global.System.Data.DataColumn("obroty_ma_m", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobroty_ma_m)
            Me.columnkierunek = New Global.System.Data.DataColumn("kierunek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkierunek)
            Me.columntresc = New Global.System.Data.DataColumn("tresc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntresc)
            Me.columnuwagi = New Global.System.Data.DataColumn("uwagi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuwagi)
            Me.columnliczba = New Global.System.Data.DataColumn("liczba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliczba)
            Me.columnukryte = New Global.System.Data.DataColumn("ukryte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnukryte)
            Me.columndokument = New Global.System.Data.DataColumn("dokument", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndokument)
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 15
            Me.columntyp.AllowDBNull = false
            Me.columnnazwa.MaxLength = 179
            Me.columndziennik.MaxLength = 5
            Me.columnkierunek.MaxLength = 1
            Me.columntresc.MaxLength = 40
            Me.columnuwagi.MaxLength = 60
            Me.columnukryte.ReadOnly = true
            Me.columndokument.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow() As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow
            Return CType(Me.NewRow,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChanged(Me, New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEvent(CType(e.Row,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChanging(Me, New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEvent(CType(e.Row,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowDeleted(Me, New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEvent(CType(e.Row,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowDeleting(Me, New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRowChangeEvent(CType(e.Row,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow(ByVal row As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow)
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
            attribute2.FixedValue = "fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable"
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
    Partial Public Class fk_wydruk_wyszukiwanie_pozycjiDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_wyszukiwanie_pozycjiRow)
        
        Private columnid_dekret As Global.System.Data.DataColumn
        
        Private columnnumer_okresu As Global.System.Data.DataColumn
        
        Private columndziennik As Global.System.Data.DataColumn
        
        Private columnnumer_dokumentu As Global.System.Data.DataColumn
        
        Private columnnumer_pozycji As Global.System.Data.DataColumn
        
        Private columndata_dokumentu As Global.System.Data.DataColumn

        Private columnkonto As Global.System.Data.DataColumn

        Private columnwn As Global.System.Data.DataColumn

        Private columnma As Global.System.Data.DataColumn

        Private columntresc As Global.System.Data.DataColumn

        Private columnwaluta As Global.System.Data.DataColumn

        Private columnwn_waluta As Global.System.Data.DataColumn

        Private columnma_waluta As Global.System.Data.DataColumn

        Private columnukryte As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_wydruk_wyszukiwanie_pozycji"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
