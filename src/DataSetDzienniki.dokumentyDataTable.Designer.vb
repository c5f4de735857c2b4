Option Strict Off
Option Explicit On

Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_raportu_kasowego_z_kontaDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_raportu_kasowego_z_kontaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnnazwa_konta = New Global.System.Data.DataColumn("nazwa_konta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_konta)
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
            Me.columnobroty_wn = New Global.System.Data.DataColumn("obroty_wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobroty_wn)
            Me.columnobroty_ma = New Global.System.Data.DataColumn("obroty_ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobroty_ma)
            Me.columnkierunek = New Global.System.Data.DataColumn("kierunek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkierunek)
            Me.columntresc = New Global.System.Data.DataColumn("tresc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntresc)
            Me.columnuwagi = New Global.System.Data.DataColumn("uwagi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuwagi)
            Me.columnlp = New Global.System.Data.DataColumn("lp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlp)
            Me.columnsaldo = New Global.System.Data.DataColumn("saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo)
            Me.columninfo = New Global.System.Data.DataColumn("info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninfo)
            Me.columndokument = New Global.System.Data.DataColumn("dokument", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndokument)
            Me.columnukryte = New Global.System.Data.DataColumn("ukryte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnukryte)
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 15
            Me.columnnazwa_konta.AllowDBNull = false
            Me.columnnazwa_konta.MaxLength = 70
            Me.columndziennik.AllowDBNull = false
            Me.columndziennik.MaxLength = 5
            Me.columnnumer_dokumentu.AllowDBNull = false
            Me.columnnumer_pozycji.AllowDBNull = false
            Me.columnobroty_wn.AllowDBNull = false
            Me.columnobroty_ma.AllowDBNull = false
            Me.columnkierunek.AllowDBNull = false
            Me.columnkierunek.MaxLength = 1
            Me.columntresc.AllowDBNull = false
            Me.columntresc.MaxLength = 40
            Me.columnuwagi.AllowDBNull = false
            Me.columnuwagi.MaxLength = 108
            Me.columnlp.AllowDBNull = false
            Me.columnsaldo.AllowDBNull = false
            Me.columninfo.AllowDBNull = false
            Me.columninfo.MaxLength = 15
            Me.columndokument.AllowDBNull = false
            Me.columndokument.ReadOnly = true
            Me.columndokument.MaxLength = 20
            Me.columnukryte.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wydruk_raportu_kasowego_z_kontaRow() As fk_wydruk_raportu_kasowego_z_kontaRow
            Return CType(Me.NewRow,fk_wydruk_raportu_kasowego_z_kontaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wydruk_raportu_kasowego_z_kontaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wydruk_raportu_kasowego_z_kontaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wydruk_raportu_kasowego_z_kontaRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_raportu_kasowego_z_kontaRowChanged(Me, New fk_wydruk_raportu_kasowego_z_kontaRowChangeEvent(CType(e.Row,fk_wydruk_raportu_kasowego_z_kontaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wydruk_raportu_kasowego_z_kontaRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_raportu_kasowego_z_kontaRowChanging(Me, New fk_wydruk_raportu_kasowego_z_kontaRowChangeEvent(CType(e.Row,fk_wydruk_raportu_kasowego_z_kontaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wydruk_raportu_kasowego_z_kontaRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_raportu_kasowego_z_kontaRowDeleted(Me, New fk_wydruk_raportu_kasowego_z_kontaRowChangeEvent(CType(e.Row,fk_wydruk_raportu_kasowego_z_kontaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wydruk_raportu_kasowego_z_kontaRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_raportu_kasowego_z_kontaRowDeleting(Me, New fk_wydruk_raportu_kasowego_z_kontaRowChangeEvent(CType(e.Row,fk_wydruk_raportu_kasowego_z_kontaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wydruk_raportu_kasowego_z_kontaRow(ByVal row As fk_wydruk_raportu_kasowego_z_kontaRow)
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
            attribute2.FixedValue = "fk_wydruk_raportu_kasowego_z_kontaDataTable"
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
    Partial Public Class dokumentyDataTable
        Inherits Global.System.Data.TypedTableBase(Of dokumentyRow)
        
        Private columnid_dokument As Global.System.Data.DataColumn
        
        Private columnid_okres As Global.System.Data.DataColumn
        
        Private columnid_dziennik As Global.System.Data.DataColumn
        
        Private columnnumer_dokumentu As Global.System.Data.DataColumn
        
        Private columnnumer_wewnetrzny As Global.System.Data.DataColumn
        
        Private columndata_dokumentu As Global.System.Data.DataColumn
        
        Private columndata_ksiegowania As Global.System.Data.DataColumn
        
        Private columntermin_platnosci As Global.System.Data.DataColumn
        
        Private columndokument As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dokumenty"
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
        Public ReadOnly Property id_dokumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_dokument
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_okresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_okres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_dziennikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_dziennik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numer_dokumentuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumer_dokumentu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numer_wewnetrznyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumer_wewnetrzny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property data_dokumentuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_dokumentu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property data_ksiegowaniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_ksiegowania
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property termin_platnosciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntermin_platnosci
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dokumentyRow
            Get
                Return CType(Me.Rows(index),dokumentyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dokumentyRowChanging As dokumentyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dokumentyRowChanged As dokumentyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dokumentyRowDeleting As dokumentyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dokumentyRowDeleted As dokumentyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddokumentyRow(ByVal row As dokumentyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddokumentyRow(ByVal id_okres As Integer, ByVal id_dziennik As Integer, ByVal numer_dokumentu As Integer, ByVal numer_wewnetrzny As Integer, ByVal data_dokumentu As Date, ByVal data_ksiegowania As Date, ByVal termin_platnosci As Date, ByVal dokument As String) As dokumentyRow
            Dim rowdokumentyRow As dokumentyRow = CType(Me.NewRow,dokumentyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_okres, id_dziennik, numer_dokumentu, numer_wewnetrzny, data_dokumentu, data_ksiegowania, termin_platnosci, dokument}
            rowdokumentyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdokumentyRow)
            Return rowdokumentyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_dokument(ByVal id_dokument As Integer) As dokumentyRow
            Return CType(Me.Rows.Find(New Object() {id_dokument}),dokumentyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dokumentyDataTable = CType(MyBase.Clone,dokumentyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dokumentyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_dokument = MyBase.Columns("id_dokument")
            Me.columnid_okres = MyBase.Columns("id_okres")
            Me.columnid_dziennik = MyBase.Columns("id_dziennik")
            Me.columnnumer_dokumentu = MyBase.Columns("numer_dokumentu")
            Me.columnnumer_wewnetrzny = MyBase.Columns("numer_wewnetrzny")
            Me.columndata_dokumentu = MyBase.Columns("data_dokumentu")
            Me.columndata_ksiegowania = MyBase.Columns("data_ksiegowania")
            Me.columntermin_platnosci = MyBase.Columns("termin_platnosci")
            Me.columndokument = MyBase.Columns("dokument")
        End Sub
        
    End Class
    
End Class
