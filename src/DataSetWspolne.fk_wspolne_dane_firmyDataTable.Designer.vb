Option Strict Off
Option Explicit On

Partial Public Class DataSetWspolne
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wspolne_rachunki_bankoweDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wspolne_rachunki_bankoweRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_wspolne_rachunki_bankoweRow(ByVal row As fk_wspolne_rachunki_bankoweRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_wspolne_rachunki_bankoweRow(ByVal id_rachunek_bankowy As Integer, ByVal id_okres_bilansowy As Integer, ByVal symbol_rachunku As String, ByVal numer_rachunku As String, ByVal nazwa_banku As String, ByVal identyfikator_klienta As String, ByVal dziennik As String, ByVal konto As String, ByVal id_waluta As Integer, ByVal procedura_eksportu As String, ByVal procedura_importu As String, ByVal v_nazwa_rachunku As String, ByVal strona_kodowa_importu As String, ByVal dolaczanie_uwag As String) As fk_wspolne_rachunki_bankoweRow
            Dim rowfk_wspolne_rachunki_bankoweRow As fk_wspolne_rachunki_bankoweRow = CType(Me.NewRow,fk_wspolne_rachunki_bankoweRow)
            Dim columnValuesArray() As Object = New Object() {id_rachunek_bankowy, id_okres_bilansowy, symbol_rachunku, numer_rachunku, nazwa_banku, identyfikator_klienta, dziennik, konto, id_waluta, procedura_eksportu, procedura_importu, v_nazwa_rachunku, strona_kodowa_importu, dolaczanie_uwag}
            rowfk_wspolne_rachunki_bankoweRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wspolne_rachunki_bankoweRow)
            Return rowfk_wspolne_rachunki_bankoweRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_rachunek_bankowy(ByVal id_rachunek_bankowy As Integer) As fk_wspolne_rachunki_bankoweRow
            Return CType(Me.Rows.Find(New Object() {id_rachunek_bankowy}),fk_wspolne_rachunki_bankoweRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wspolne_rachunki_bankoweDataTable = CType(MyBase.Clone,fk_wspolne_rachunki_bankoweDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wspolne_rachunki_bankoweDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_rachunek_bankowy = MyBase.Columns("id_rachunek_bankowy")
            Me.columnid_okres_bilansowy = MyBase.Columns("id_okres_bilansowy")
            Me.columnsymbol_rachunku = MyBase.Columns("symbol_rachunku")
            Me.columnnumer_rachunku = MyBase.Columns("numer_rachunku")
            Me.columnnazwa_banku = MyBase.Columns("nazwa_banku")
            Me.columnidentyfikator_klienta = MyBase.Columns("identyfikator_klienta")
            Me.columndziennik = MyBase.Columns("dziennik")
            Me.columnkonto = MyBase.Columns("konto")
            Me.columnid_waluta = MyBase.Columns("id_waluta")
            Me.columnprocedura_eksportu = MyBase.Columns("procedura_eksportu")
            Me.columnprocedura_importu = MyBase.Columns("procedura_importu")
            Me.columnv_nazwa_rachunku = MyBase.Columns("v_nazwa_rachunku")
            Me.columnstrona_kodowa_importu = MyBase.Columns("strona_kodowa_importu")
            Me.columndolaczanie_uwag = MyBase.Columns("dolaczanie_uwag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_rachunek_bankowy = New Global.System.Data.DataColumn("id_rachunek_bankowy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_rachunek_bankowy)
            Me.columnid_okres_bilansowy = New Global.System.Data.DataColumn("id_okres_bilansowy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_okres_bilansowy)
            Me.columnsymbol_rachunku = New Global.System.Data.DataColumn("symbol_rachunku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_rachunku)
            Me.columnnumer_rachunku = New Global.System.Data.DataColumn("numer_rachunku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_rachunku)
            Me.columnnazwa_banku = New Global.System.Data.DataColumn("nazwa_banku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_banku)
            Me.columnidentyfikator_klienta = New Global.System.Data.DataColumn("identyfikator_klienta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidentyfikator_klienta)
            Me.columndziennik = New Global.System.Data.DataColumn("dziennik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndziennik)
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnid_waluta = New Global.System.Data.DataColumn("id_waluta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_waluta)
            Me.columnprocedura_eksportu = New Global.System.Data.DataColumn("procedura_eksportu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocedura_eksportu)
            Me.columnprocedura_importu = New Global.System.Data.DataColumn("procedura_importu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocedura_importu)
            Me.columnv_nazwa_rachunku = New Global.System.Data.DataColumn("v_nazwa_rachunku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv_nazwa_rachunku)
            Me.columnstrona_kodowa_importu = New Global.System.Data.DataColumn("strona_kodowa_importu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrona_kodowa_importu)
            Me.columndolaczanie_uwag = New Global.System.Data.DataColumn("dolaczanie_uwag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndolaczanie_uwag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_rachunek_bankowy}, true))
            Me.columnid_rachunek_bankowy.AllowDBNull = false
            Me.columnid_rachunek_bankowy.Unique = true
            Me.columnid_okres_bilansowy.AllowDBNull = false
            Me.columnsymbol_rachunku.AllowDBNull = false
            Me.columnsymbol_rachunku.MaxLength = 15
            Me.columnnumer_rachunku.AllowDBNull = false
            Me.columnnumer_rachunku.MaxLength = 50
            Me.columnnazwa_banku.AllowDBNull = false
            Me.columnnazwa_banku.MaxLength = 70
            Me.columnidentyfikator_klienta.AllowDBNull = false
            Me.columnidentyfikator_klienta.MaxLength = 15
            Me.columndziennik.AllowDBNull = false
            Me.columndziennik.MaxLength = 5
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 15
            Me.columnprocedura_eksportu.AllowDBNull = false
            Me.columnprocedura_eksportu.MaxLength = 250
            Me.columnprocedura_importu.AllowDBNull = false
            Me.columnprocedura_importu.MaxLength = 250
            Me.columnv_nazwa_rachunku.ReadOnly = true
            Me.columnv_nazwa_rachunku.MaxLength = 87
            Me.columnstrona_kodowa_importu.AllowDBNull = false
            Me.columnstrona_kodowa_importu.MaxLength = 50
            Me.columndolaczanie_uwag.AllowDBNull = false
            Me.columndolaczanie_uwag.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wspolne_rachunki_bankoweRow() As fk_wspolne_rachunki_bankoweRow
            Return CType(Me.NewRow,fk_wspolne_rachunki_bankoweRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wspolne_rachunki_bankoweRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wspolne_rachunki_bankoweRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wspolne_rachunki_bankoweRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_rachunki_bankoweRowChanged(Me, New fk_wspolne_rachunki_bankoweRowChangeEvent(CType(e.Row,fk_wspolne_rachunki_bankoweRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wspolne_rachunki_bankoweRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_rachunki_bankoweRowChanging(Me, New fk_wspolne_rachunki_bankoweRowChangeEvent(CType(e.Row,fk_wspolne_rachunki_bankoweRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wspolne_rachunki_bankoweRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_rachunki_bankoweRowDeleted(Me, New fk_wspolne_rachunki_bankoweRowChangeEvent(CType(e.Row,fk_wspolne_rachunki_bankoweRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wspolne_rachunki_bankoweRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_rachunki_bankoweRowDeleting(Me, New fk_wspolne_rachunki_bankoweRowChangeEvent(CType(e.Row,fk_wspolne_rachunki_bankoweRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wspolne_rachunki_bankoweRow(ByVal row As fk_wspolne_rachunki_bankoweRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetWspolne = New DataSetWspolne()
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
            attribute2.FixedValue = "fk_wspolne_rachunki_bankoweDataTable"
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
    Partial Public Class fk_wspolne_dane_firmyDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wspolne_dane_firmyRow)
        
        Private columnfirma_nazwa_skrocona As Global.System.Data.DataColumn
        
        Private columnfirma_nazwa As Global.System.Data.DataColumn
        
        Private columnfirma_miejscowosc As Global.System.Data.DataColumn
        
        Private columnfirma_kod_pocztowy As Global.System.Data.DataColumn
        
        Private columnfirma_nip As Global.System.Data.DataColumn
        
        Private columnfirma_regon As Global.System.Data.DataColumn
        
        Private columnfirma_kraj As Global.System.Data.DataColumn
        
        Private columnfirma_wojewodztwo As Global.System.Data.DataColumn
        
        Private columnfirma_powiat As Global.System.Data.DataColumn
        
        Private columnfirma_gmina As Global.System.Data.DataColumn
        
        Private columnfirma_ulica As Global.System.Data.DataColumn
        
        Private columnfirma_numer_domu As Global.System.Data.DataColumn
        
        Private columnfirma_numer_lokalu As Global.System.Data.DataColumn
        
        Private columnfirma_poczta As Global.System.Data.DataColumn
        
        Private columnfirma_urzad_skarbowy As Global.System.Data.DataColumn
        
        Private columnfirma_adres As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wspolne_dane_firmyRowChanging As fk_wspolne_dane_firmyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wspolne_dane_firmyRowChanged As fk_wspolne_dane_firmyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wspolne_dane_firmyRowDeleting As fk_wspolne_dane_firmyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wspolne_dane_firmyRowDeleted As fk_wspolne_dane_firmyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_wspolne_dane_firmy"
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
        Public ReadOnly Property firma_nazwa_skroconaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_nazwa_skrocona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_nazwaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_nazwa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_miejscowoscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_miejscowosc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_kod_pocztowyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_kod_pocztowy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_nipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_nip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_regonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_regon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_krajColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_kraj
            End Get
        End Property
        
    End Class
    
End Class
