Option Strict Off
Option Explicit On

Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_struktury_naleznosci_i_zobowiazanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saldo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaldo8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typ_transakcjiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntyp_transakcji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_typu_transakcjiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_typu_transakcji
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_wydruk_struktury_naleznosci_i_zobowiazanRow
            Get
                Return CType(Me.Rows(index),fk_wydruk_struktury_naleznosci_i_zobowiazanRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_struktury_naleznosci_i_zobowiazanRowChanging As fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_struktury_naleznosci_i_zobowiazanRowChanged As fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_struktury_naleznosci_i_zobowiazanRowDeleting As fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_struktury_naleznosci_i_zobowiazanRowDeleted As fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_wydruk_struktury_naleznosci_i_zobowiazanRow(ByVal row As fk_wydruk_struktury_naleznosci_i_zobowiazanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_wydruk_struktury_naleznosci_i_zobowiazanRow(ByVal id_okres_bilansowy As Integer, ByVal konto As String, ByVal nazwa As String, ByVal kierunek As String, ByVal saldo1 As Decimal, ByVal saldo2 As Decimal, ByVal saldo3 As Decimal, ByVal saldo4 As Decimal, ByVal saldo5 As Decimal, ByVal saldo6 As Decimal, ByVal saldo7 As Decimal, ByVal saldo8 As Decimal, ByVal typ_transakcji As Integer, ByVal nazwa_typu_transakcji As String) As fk_wydruk_struktury_naleznosci_i_zobowiazanRow
            Dim rowfk_wydruk_struktury_naleznosci_i_zobowiazanRow As fk_wydruk_struktury_naleznosci_i_zobowiazanRow = CType(Me.NewRow,fk_wydruk_struktury_naleznosci_i_zobowiazanRow)
            Dim columnValuesArray() As Object = New Object() {id_okres_bilansowy, konto, nazwa, kierunek, saldo1, saldo2, saldo3, saldo4, saldo5, saldo6, saldo7, saldo8, typ_transakcji, nazwa_typu_transakcji}
            rowfk_wydruk_struktury_naleznosci_i_zobowiazanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wydruk_struktury_naleznosci_i_zobowiazanRow)
            Return rowfk_wydruk_struktury_naleznosci_i_zobowiazanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable = CType(MyBase.Clone,fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_okres_bilansowy = MyBase.Columns("id_okres_bilansowy")
            Me.columnkonto = MyBase.Columns("konto")
            Me.columnnazwa = MyBase.Columns("nazwa")
            Me.columnkierunek = MyBase.Columns("kierunek")
            Me.columnsaldo1 = MyBase.Columns("saldo1")
            Me.columnsaldo2 = MyBase.Columns("saldo2")
            Me.columnsaldo3 = MyBase.Columns("saldo3")
            Me.columnsaldo4 = MyBase.Columns("saldo4")
            Me.columnsaldo5 = MyBase.Columns("saldo5")
            Me.columnsaldo6 = MyBase.Columns("saldo6")
            Me.columnsaldo7 = MyBase.Columns("saldo7")
            Me.columnsaldo8 = MyBase.Columns("saldo8")
            Me.columntyp_transakcji = MyBase.Columns("typ_transakcji")
            Me.columnnazwa_typu_transakcji = MyBase.Columns("nazwa_typu_transakcji")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_okres_bilansowy = New Global.System.Data.DataColumn("id_okres_bilansowy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_okres_bilansowy)
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnnazwa = New Global.System.Data.DataColumn("nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa)
            Me.columnkierunek = New Global.System.Data.DataColumn("kierunek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkierunek)
            Me.columnsaldo1 = New Global.System.Data.DataColumn("saldo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo1)
            Me.columnsaldo2 = New Global.System.Data.DataColumn("saldo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo2)
            Me.columnsaldo3 = New Global.System.Data.DataColumn("saldo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo3)
            Me.columnsaldo4 = New Global.System.Data.DataColumn("saldo4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo4)
            Me.columnsaldo5 = New Global.System.Data.DataColumn("saldo5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo5)
            Me.columnsaldo6 = New Global.System.Data.DataColumn("saldo6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo6)
            Me.columnsaldo7 = New Global.System.Data.DataColumn("saldo7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo7)
            Me.columnsaldo8 = New Global.System.Data.DataColumn("saldo8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo8)
            Me.columntyp_transakcji = New Global.System.Data.DataColumn("typ_transakcji", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntyp_transakcji)
            Me.columnnazwa_typu_transakcji = New Global.System.Data.DataColumn("nazwa_typu_transakcji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_typu_transakcji)
            Me.columnid_okres_bilansowy.AllowDBNull = false
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 15
            Me.columnnazwa.MaxLength = 195
            Me.columnkierunek.AllowDBNull = false
            Me.columnkierunek.MaxLength = 1
            Me.columnnazwa_typu_transakcji.MaxLength = 16
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wydruk_struktury_naleznosci_i_zobowiazanRow() As fk_wydruk_struktury_naleznosci_i_zobowiazanRow
            Return CType(Me.NewRow,fk_wydruk_struktury_naleznosci_i_zobowiazanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wydruk_struktury_naleznosci_i_zobowiazanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wydruk_struktury_naleznosci_i_zobowiazanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_struktury_naleznosci_i_zobowiazanRowChanged(Me, New fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEvent(CType(e.Row,fk_wydruk_struktury_naleznosci_i_zobowiazanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_struktury_naleznosci_i_zobowiazanRowChanging(Me, New fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEvent(CType(e.Row,fk_wydruk_struktury_naleznosci_i_zobowiazanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wydruk_struktury_naleznosci_i_zobowiazanRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_struktury_naleznosci_i_zobowiazanRowDeleted(Me, New fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEvent(CType(e.Row,fk_wydruk_struktury_naleznosci_i_zobowiazanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wydruk_struktury_naleznosci_i_zobowiazanRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_struktury_naleznosci_i_zobowiazanRowDeleting(Me, New fk_wydruk_struktury_naleznosci_i_zobowiazanRowChangeEvent(CType(e.Row,fk_wydruk_struktury_naleznosci_i_zobowiazanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wydruk_struktury_naleznosci_i_zobowiazanRow(ByVal row As fk_wydruk_struktury_naleznosci_i_zobowiazanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetRozrachunki = New DataSetRozrachunki()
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
            attribute2.FixedValue = "fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable"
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
    Partial Public Class fk_wydruk_transakcji_zlych_dlugowDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_transakcji_zlych_dlugowRow)
        
        Private columnnumer_dokumentu As Global.System.Data.DataColumn
        
        Private columnnumer_faktury As Global.System.Data.DataColumn
        
        Private columndata_dokumentu As Global.System.Data.DataColumn
        
        Private columnkonto As Global.System.Data.DataColumn
        
        Private columnnazwa As Global.System.Data.DataColumn
        
        Private columntermin_platnosci As Global.System.Data.DataColumn
        
        Private columndata_zlego_dlugu As Global.System.Data.DataColumn
        
        Private columnbo_zlego_dlugu As Global.System.Data.DataColumn
        
        Private columnkwota_zlego_dlugu As Global.System.Data.DataColumn
        
        Private columnsplata_zlego_dlugu As Global.System.Data.DataColumn
        
        Private columnbz_zlego_dlugu As Global.System.Data.DataColumn
        
        Private columnkierunek As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_wydruk_transakcji_zlych_dlugow"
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
        
    End Class
    
End Class
