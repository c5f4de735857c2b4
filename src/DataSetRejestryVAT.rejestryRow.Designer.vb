Option Strict Off
Option Explicit On

Partial Public Class DataSetRejestryVAT
    Inherits Global.System.Data.DataSet

    Partial Public Class fk_wydruk_faktur_wg_dziennikowDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_faktur_wg_dziennikowRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property data1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndata1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property nettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnetto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property bruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrutto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property nazwa_okresuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_okresu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
         Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_wydruk_faktur_wg_dziennikowRow
            Get
                Return CType(Me.Rows(index), fk_wydruk_faktur_wg_dziennikowRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event fk_wydruk_faktur_wg_dziennikowRowChanging As fk_wydruk_faktur_wg_dziennikowRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event fk_wydruk_faktur_wg_dziennikowRowChanged As fk_wydruk_faktur_wg_dziennikowRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event fk_wydruk_faktur_wg_dziennikowRowDeleting As fk_wydruk_faktur_wg_dziennikowRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event fk_wydruk_faktur_wg_dziennikowRowDeleted As fk_wydruk_faktur_wg_dziennikowRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub Addfk_wydruk_faktur_wg_dziennikowRow(ByVal row As fk_wydruk_faktur_wg_dziennikowRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function Addfk_wydruk_faktur_wg_dziennikowRow(ByVal id_okres As Integer, ByVal id_rejestr As Integer, ByVal id_faktura As Integer, ByVal konto As String, ByVal rejestr As String, ByVal numer_pozycji As Integer, ByVal dziennik As String, ByVal numer_dokumentu As Integer, ByVal nazwa_dziennika As String, ByVal numer_faktury As String, ByVal dotyczy_faktury As String, ByVal data1 As Date, ByVal netto As Decimal, ByVal vat As Decimal, ByVal brutto As Decimal, ByVal nazwa_okresu As String) As fk_wydruk_faktur_wg_dziennikowRow
            Dim rowfk_wydruk_faktur_wg_dziennikowRow As fk_wydruk_faktur_wg_dziennikowRow = CType(Me.NewRow, fk_wydruk_faktur_wg_dziennikowRow)
            Dim columnValuesArray() As Object = New Object() {id_okres, id_rejestr, id_faktura, konto, rejestr, numer_pozycji, dziennik, numer_dokumentu, nazwa_dziennika, numer_faktury, dotyczy_faktury, data1, netto, vat, brutto, nazwa_okresu}
            rowfk_wydruk_faktur_wg_dziennikowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wydruk_faktur_wg_dziennikowRow)
            Return rowfk_wydruk_faktur_wg_dziennikowRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByid_faktura(ByVal id_faktura As Integer) As fk_wydruk_faktur_wg_dziennikowRow
            Return CType(Me.Rows.Find(New Object() {id_faktura}), fk_wydruk_faktur_wg_dziennikowRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wydruk_faktur_wg_dziennikowDataTable = CType(MyBase.Clone, fk_wydruk_faktur_wg_dziennikowDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wydruk_faktur_wg_dziennikowDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnid_okres = MyBase.Columns("id_okres")
            Me.columnid_rejestr = MyBase.Columns("id_rejestr")
            Me.columnid_faktura = MyBase.Columns("id_faktura")
            Me.columnkonto = MyBase.Columns("konto")
            Me.columnrejestr = MyBase.Columns("rejestr")
            Me.columnnumer_pozycji = MyBase.Columns("numer_pozycji")
            Me.columndziennik = MyBase.Columns("dziennik")
            Me.columnnumer_dokumentu = MyBase.Columns("numer_dokumentu")
            Me.columnnazwa_dziennika = MyBase.Columns("nazwa_dziennika")
            Me.columnnumer_faktury = MyBase.Columns("numer_faktury")
            Me.columndotyczy_faktury = MyBase.Columns("dotyczy_faktury")
            Me.columndata1 = MyBase.Columns("data1")
            Me.columnnetto = MyBase.Columns("netto")
            Me.columnvat = MyBase.Columns("vat")
            Me.columnbrutto = MyBase.Columns("brutto")
            Me.columnnazwa_okresu = MyBase.Columns("nazwa_okresu")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnid_okres = New Global.System.Data.DataColumn("id_okres", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_okres)
            Me.columnid_rejestr = New Global.System.Data.DataColumn("id_rejestr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_rejestr)
            Me.columnid_faktura = New Global.System.Data.DataColumn("id_faktura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_faktura)
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnrejestr = New Global.System.Data.DataColumn("rejestr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrejestr)
            Me.columnnumer_pozycji = New Global.System.Data.DataColumn("numer_pozycji", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_pozycji)
            Me.columndziennik = New Global.System.Data.DataColumn("dziennik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndziennik)
            Me.columnnumer_dokumentu = New Global.System.Data.DataColumn("numer_dokumentu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_dokumentu)
            Me.columnnazwa_dziennika = New Global.System.Data.DataColumn("nazwa_dziennika", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_dziennika)
            Me.columnnumer_faktury = New Global.System.Data.DataColumn("numer_faktury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_faktury)
            Me.columndotyczy_faktury = New Global.System.Data.DataColumn("dotyczy_faktury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndotyczy_faktury)
            Me.columndata1 = New Global.System.Data.DataColumn("data1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata1)
            Me.columnnetto = New Global.System.Data.DataColumn("netto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnetto)
            Me.columnvat = New Global.System.Data.DataColumn("vat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat)
            Me.columnbrutto = New Global.System.Data.DataColumn("brutto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrutto)
            Me.columnnazwa_okresu = New Global.System.Data.DataColumn("nazwa_okresu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_okresu)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_faktura}, True))
            Me.columnid_okres.AllowDBNull = False
            Me.columnid_rejestr.AllowDBNull = False
            Me.columnid_faktura.AllowDBNull = False
            Me.columnid_faktura.Unique = True
            Me.columnkonto.AllowDBNull = False
            Me.columnkonto.MaxLength = 15
            Me.columnrejestr.AllowDBNull = False
            Me.columnrejestr.MaxLength = 5
            Me.columnnumer_pozycji.AllowDBNull = False
            Me.columndziennik.AllowDBNull = False
            Me.columndziennik.MaxLength = 5
            Me.columnnumer_dokumentu.AllowDBNull = False
            Me.columnnazwa_dziennika.AllowDBNull = False
            Me.columnnazwa_dziennika.MaxLength = 32
            Me.columnnumer_faktury.AllowDBNull = False
            Me.columnnumer_faktury.MaxLength = 40
            Me.columndotyczy_faktury.AllowDBNull = False
            Me.columndotyczy_faktury.MaxLength = 40
            Me.columnnazwa_okresu.AllowDBNull = False
            Me.columnnazwa_okresu.MaxLength = 32
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Newfk_wydruk_faktur_wg_dziennikowRow() As fk_wydruk_faktur_wg_dziennikowRow
            Return CType(Me.NewRow, fk_wydruk_faktur_wg_dziennikowRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wydruk_faktur_wg_dziennikowRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wydruk_faktur_wg_dziennikowRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wydruk_faktur_wg_dziennikowRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_faktur_wg_dziennikowRowChanged(Me, New fk_wydruk_faktur_wg_dziennikowRowChangeEvent(CType(e.Row, fk_wydruk_faktur_wg_dziennikowRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wydruk_faktur_wg_dziennikowRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_faktur_wg_dziennikowRowChanging(Me, New fk_wydruk_faktur_wg_dziennikowRowChangeEvent(CType(e.Row, fk_wydruk_faktur_wg_dziennikowRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wydruk_faktur_wg_dziennikowRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_faktur_wg_dziennikowRowDeleted(Me, New fk_wydruk_faktur_wg_dziennikowRowChangeEvent(CType(e.Row, fk_wydruk_faktur_wg_dziennikowRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wydruk_faktur_wg_dziennikowRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wydruk_faktur_wg_dziennikowRowDeleting(Me, New fk_wydruk_faktur_wg_dziennikowRowChangeEvent(CType(e.Row, fk_wydruk_faktur_wg_dziennikowRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Removefk_wydruk_faktur_wg_dziennikowRow(ByVal row As fk_wydruk_faktur_wg_dziennikowRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetRejestryVAT = New DataSetRejestryVAT()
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
            attribute2.FixedValue = "fk_wydruk_faktur_wg_dziennikowDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Public Class rejestryRow
        Inherits Global.System.Data.DataRow

        Private tablerejestry As rejestryDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerejestry = CType(Me.Table, rejestryDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property id_rejestr() As Integer
            Get
                Return CType(Me(Me.tablerejestry.id_rejestrColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablerejestry.id_rejestrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablerejestry.id_okres_bilansowyColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablerejestry.id_okres_bilansowyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablerejestry.rejestrColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablerejestry.rejestrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property typ_rejestru() As Byte
            Get
                Return CType(Me(Me.tablerejestry.typ_rejestruColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablerejestry.typ_rejestruColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property nazwa_rejestru() As String
            Get
                Return CType(Me(Me.tablerejestry.nazwa_rejestruColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablerejestry.nazwa_rejestruColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_rejestry_vat_wykaz_fakturRow
        Inherits Global.System.Data.DataRow

        Private tablefk_rejestry_vat_wykaz_faktur As fk_rejestry_vat_wykaz_fakturDataTable

    End Class

End Class
