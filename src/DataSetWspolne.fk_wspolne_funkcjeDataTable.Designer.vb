Option Strict Off
Option Explicit On

Partial Public Class DataSetWspolne
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wspolne_dane_firmyDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wspolne_dane_firmyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_wojewodztwoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_wojewodztwo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_powiatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_powiat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_gminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_gmina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_ulicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_ulica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_numer_domuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_numer_domu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_numer_lokaluColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_numer_lokalu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_pocztaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_poczta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_urzad_skarbowyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_urzad_skarbowy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firma_adresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma_adres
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_wspolne_dane_firmyRow
            Get
                Return CType(Me.Rows(index),fk_wspolne_dane_firmyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_wspolne_dane_firmyRow(ByVal row As fk_wspolne_dane_firmyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_wspolne_dane_firmyRow( _
                    ByVal firma_nazwa_skrocona As String,  _
                    ByVal firma_nazwa As String,  _
                    ByVal firma_miejscowosc As String,  _
                    ByVal firma_kod_pocztowy As String,  _
                    ByVal firma_nip As String,  _
                    ByVal firma_regon As String,  _
                    ByVal firma_kraj As String,  _
                    ByVal firma_wojewodztwo As String,  _
                    ByVal firma_powiat As String,  _
                    ByVal firma_gmina As String,  _
                    ByVal firma_ulica As String,  _
                    ByVal firma_numer_domu As String,  _
                    ByVal firma_numer_lokalu As String,  _
                    ByVal firma_poczta As String,  _
                    ByVal firma_urzad_skarbowy As String,  _
                    ByVal firma_adres As String) As fk_wspolne_dane_firmyRow
            Dim rowfk_wspolne_dane_firmyRow As fk_wspolne_dane_firmyRow = CType(Me.NewRow,fk_wspolne_dane_firmyRow)
            Dim columnValuesArray() As Object = New Object() {firma_nazwa_skrocona, firma_nazwa, firma_miejscowosc, firma_kod_pocztowy, firma_nip, firma_regon, firma_kraj, firma_wojewodztwo, firma_powiat, firma_gmina, firma_ulica, firma_numer_domu, firma_numer_lokalu, firma_poczta, firma_urzad_skarbowy, firma_adres}
            rowfk_wspolne_dane_firmyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wspolne_dane_firmyRow)
            Return rowfk_wspolne_dane_firmyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wspolne_dane_firmyDataTable = CType(MyBase.Clone,fk_wspolne_dane_firmyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wspolne_dane_firmyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfirma_nazwa_skrocona = MyBase.Columns("firma_nazwa_skrocona")
            Me.columnfirma_nazwa = MyBase.Columns("firma_nazwa")
            Me.columnfirma_miejscowosc = MyBase.Columns("firma_miejscowosc")
            Me.columnfirma_kod_pocztowy = MyBase.Columns("firma_kod_pocztowy")
            Me.columnfirma_nip = MyBase.Columns("firma_nip")
            Me.columnfirma_regon = MyBase.Columns("firma_regon")
            Me.columnfirma_kraj = MyBase.Columns("firma_kraj")
            Me.columnfirma_wojewodztwo = MyBase.Columns("firma_wojewodztwo")
            Me.columnfirma_powiat = MyBase.Columns("firma_powiat")
            Me.columnfirma_gmina = MyBase.Columns("firma_gmina")
            Me.columnfirma_ulica = MyBase.Columns("firma_ulica")
            Me.columnfirma_numer_domu = MyBase.Columns("firma_numer_domu")
            Me.columnfirma_numer_lokalu = MyBase.Columns("firma_numer_lokalu")
            Me.columnfirma_poczta = MyBase.Columns("firma_poczta")
            Me.columnfirma_urzad_skarbowy = MyBase.Columns("firma_urzad_skarbowy")
            Me.columnfirma_adres = MyBase.Columns("firma_adres")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfirma_nazwa_skrocona = New Global.System.Data.DataColumn("firma_nazwa_skrocona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_nazwa_skrocona)
            Me.columnfirma_nazwa = New Global.System.Data.DataColumn("firma_nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_nazwa)
            Me.columnfirma_miejscowosc = New Global.System.Data.DataColumn("firma_miejscowosc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_miejscowosc)
            Me.columnfirma_kod_pocztowy = New Global.System.Data.DataColumn("firma_kod_pocztowy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_kod_pocztowy)
            Me.columnfirma_nip = New Global.System.Data.DataColumn("firma_nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_nip)
            Me.columnfirma_regon = New Global.System.Data.DataColumn("firma_regon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_regon)
            Me.columnfirma_kraj = New Global.System.Data.DataColumn("firma_kraj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_kraj)
            Me.columnfirma_wojewodztwo = New Global.System.Data.DataColumn("firma_wojewodztwo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_wojewodztwo)
            Me.columnfirma_powiat = New Global.System.Data.DataColumn("firma_powiat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_powiat)
            Me.columnfirma_gmina = New Global.System.Data.DataColumn("firma_gmina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_gmina)
            Me.columnfirma_ulica = New Global.System.Data.DataColumn("firma_ulica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_ulica)
            Me.columnfirma_numer_domu = New Global.System.Data.DataColumn("firma_numer_domu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_numer_domu)
            Me.columnfirma_numer_lokalu = New Global.System.Data.DataColumn("firma_numer_lokalu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_numer_lokalu)
            Me.columnfirma_poczta = New Global.System.Data.DataColumn("firma_poczta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_poczta)
            Me.columnfirma_urzad_skarbowy = New Global.System.Data.DataColumn("firma_urzad_skarbowy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_urzad_skarbowy)
            Me.columnfirma_adres = New Global.System.Data.DataColumn("firma_adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma_adres)
            Me.columnfirma_nazwa_skrocona.MaxLength = 250
            Me.columnfirma_nazwa.MaxLength = 250
            Me.columnfirma_miejscowosc.MaxLength = 250
            Me.columnfirma_kod_pocztowy.MaxLength = 250
            Me.columnfirma_nip.MaxLength = 250
            Me.columnfirma_regon.MaxLength = 250
            Me.columnfirma_kraj.MaxLength = 250
            Me.columnfirma_wojewodztwo.MaxLength = 250
            Me.columnfirma_powiat.MaxLength = 250
            Me.columnfirma_gmina.MaxLength = 250
            Me.columnfirma_ulica.MaxLength = 250
            Me.columnfirma_numer_domu.MaxLength = 250
            Me.columnfirma_numer_lokalu.MaxLength = 250
            Me.columnfirma_poczta.MaxLength = 250
            Me.columnfirma_urzad_skarbowy.MaxLength = 250
            Me.columnfirma_adres.AllowDBNull = false
            Me.columnfirma_adres.MaxLength = 752
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wspolne_dane_firmyRow() As fk_wspolne_dane_firmyRow
            Return CType(Me.NewRow,fk_wspolne_dane_firmyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wspolne_dane_firmyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wspolne_dane_firmyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_wspolne_dane_firmyRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_dane_firmyRowChanged(Me, New fk_wspolne_dane_firmyRowChangeEvent(CType(e.Row,fk_wspolne_dane_firmyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_wspolne_dane_firmyRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_dane_firmyRowChanging(Me, New fk_wspolne_dane_firmyRowChangeEvent(CType(e.Row,fk_wspolne_dane_firmyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_wspolne_dane_firmyRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_dane_firmyRowDeleted(Me, New fk_wspolne_dane_firmyRowChangeEvent(CType(e.Row,fk_wspolne_dane_firmyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_wspolne_dane_firmyRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_wspolne_dane_firmyRowDeleting(Me, New fk_wspolne_dane_firmyRowChangeEvent(CType(e.Row,fk_wspolne_dane_firmyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wspolne_dane_firmyRow(ByVal row As fk_wspolne_dane_firmyRow)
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
            attribute2.FixedValue = "fk_wspolne_dane_firmyDataTable"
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
    Partial Public Class fk_wspolne_funkcjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wspolne_funkcjeRow)
        
        Private columnwynik As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_wspolne_funkcje"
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
        Public ReadOnly Property wynikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwynik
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
        
    End Class
    
End Class
