'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetRejestryVAT"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetRejestryVAT
    Inherits Global.System.Data.DataSet
    
    Private tablerejestry As rejestryDataTable
    
    Private tablefk_rejestry_vat_wykaz_faktur As fk_rejestry_vat_wykaz_fakturDataTable
    
    Private tablefaktury As fakturyDataTable
    
    Private tablevat As vatDataTable
    
    Private tablefk_wydruk_rejestr_vat As fk_wydruk_rejestr_vatDataTable
    
    Private tablefk_wydruk_sumy_rejestrow_vat As fk_wydruk_sumy_rejestrow_vatDataTable
    
    Private tablefk_wydruk_faktur_wg_kontrahentow As fk_wydruk_faktur_wg_kontrahentowDataTable
    
    Private tablefk_wydruk_faktur_wg_dziennikow As fk_wydruk_faktur_wg_dziennikowDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("rejestry")) Is Nothing) Then
                MyBase.Tables.Add(New rejestryDataTable(ds.Tables("rejestry")))
            End If
            If (Not (ds.Tables("fk_rejestry_vat_wykaz_faktur")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rejestry_vat_wykaz_fakturDataTable(ds.Tables("fk_rejestry_vat_wykaz_faktur")))
            End If
            If (Not (ds.Tables("faktury")) Is Nothing) Then
                MyBase.Tables.Add(New fakturyDataTable(ds.Tables("faktury")))
            End If
            If (Not (ds.Tables("vat")) Is Nothing) Then
                MyBase.Tables.Add(New vatDataTable(ds.Tables("vat")))
            End If
            If (Not (ds.Tables("fk_wydruk_rejestr_vat")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_rejestr_vatDataTable(ds.Tables("fk_wydruk_rejestr_vat")))
            End If
            If (Not (ds.Tables("fk_wydruk_sumy_rejestrow_vat")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_sumy_rejestrow_vatDataTable(ds.Tables("fk_wydruk_sumy_rejestrow_vat")))
            End If
            If (Not (ds.Tables("fk_wydruk_faktur_wg_kontrahentow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_faktur_wg_kontrahentowDataTable(ds.Tables("fk_wydruk_faktur_wg_kontrahentow")))
            End If
            If (Not (ds.Tables("fk_wydruk_faktur_wg_dziennikow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_faktur_wg_dziennikowDataTable(ds.Tables("fk_wydruk_faktur_wg_dziennikow")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rejestry() As rejestryDataTable
        Get
            Return Me.tablerejestry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rejestry_vat_wykaz_faktur() As fk_rejestry_vat_wykaz_fakturDataTable
        Get
            Return Me.tablefk_rejestry_vat_wykaz_faktur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property faktury() As fakturyDataTable
        Get
            Return Me.tablefaktury
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vat() As vatDataTable
        Get
            Return Me.tablevat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_rejestr_vat() As fk_wydruk_rejestr_vatDataTable
        Get
            Return Me.tablefk_wydruk_rejestr_vat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_sumy_rejestrow_vat() As fk_wydruk_sumy_rejestrow_vatDataTable
        Get
            Return Me.tablefk_wydruk_sumy_rejestrow_vat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_faktur_wg_kontrahentow() As fk_wydruk_faktur_wg_kontrahentowDataTable
        Get
            Return Me.tablefk_wydruk_faktur_wg_kontrahentow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_faktur_wg_dziennikow() As fk_wydruk_faktur_wg_dziennikowDataTable
        Get
            Return Me.tablefk_wydruk_faktur_wg_dziennikow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetRejestryVAT = CType(MyBase.Clone,DataSetRejestryVAT)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("rejestry")) Is Nothing) Then
                MyBase.Tables.Add(New rejestryDataTable(ds.Tables("rejestry")))
            End If
            If (Not (ds.Tables("fk_rejestry_vat_wykaz_faktur")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rejestry_vat_wykaz_fakturDataTable(ds.Tables("fk_rejestry_vat_wykaz_faktur")))
            End If
            If (Not (ds.Tables("faktury")) Is Nothing) Then
                MyBase.Tables.Add(New fakturyDataTable(ds.Tables("faktury")))
            End If
            If (Not (ds.Tables("vat")) Is Nothing) Then
                MyBase.Tables.Add(New vatDataTable(ds.Tables("vat")))
            End If
            If (Not (ds.Tables("fk_wydruk_rejestr_vat")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_rejestr_vatDataTable(ds.Tables("fk_wydruk_rejestr_vat")))
            End If
            If (Not (ds.Tables("fk_wydruk_sumy_rejestrow_vat")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_sumy_rejestrow_vatDataTable(ds.Tables("fk_wydruk_sumy_rejestrow_vat")))
            End If
            If (Not (ds.Tables("fk_wydruk_faktur_wg_kontrahentow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_faktur_wg_kontrahentowDataTable(ds.Tables("fk_wydruk_faktur_wg_kontrahentow")))
            End If
            If (Not (ds.Tables("fk_wydruk_faktur_wg_dziennikow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_faktur_wg_dziennikowDataTable(ds.Tables("fk_wydruk_faktur_wg_dziennikow")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerejestry = CType(MyBase.Tables("rejestry"),rejestryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerejestry) Is Nothing) Then
                Me.tablerejestry.InitVars
            End If
        End If
        Me.tablefk_rejestry_vat_wykaz_faktur = CType(MyBase.Tables("fk_rejestry_vat_wykaz_faktur"),fk_rejestry_vat_wykaz_fakturDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rejestry_vat_wykaz_faktur) Is Nothing) Then
                Me.tablefk_rejestry_vat_wykaz_faktur.InitVars
            End If
        End If
        Me.tablefaktury = CType(MyBase.Tables("faktury"),fakturyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefaktury) Is Nothing) Then
                Me.tablefaktury.InitVars
            End If
        End If
        Me.tablevat = CType(MyBase.Tables("vat"),vatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevat) Is Nothing) Then
                Me.tablevat.InitVars
            End If
        End If
        Me.tablefk_wydruk_rejestr_vat = CType(MyBase.Tables("fk_wydruk_rejestr_vat"),fk_wydruk_rejestr_vatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_rejestr_vat) Is Nothing) Then
                Me.tablefk_wydruk_rejestr_vat.InitVars
            End If
        End If
        Me.tablefk_wydruk_sumy_rejestrow_vat = CType(MyBase.Tables("fk_wydruk_sumy_rejestrow_vat"),fk_wydruk_sumy_rejestrow_vatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_sumy_rejestrow_vat) Is Nothing) Then
                Me.tablefk_wydruk_sumy_rejestrow_vat.InitVars
            End If
        End If
        Me.tablefk_wydruk_faktur_wg_kontrahentow = CType(MyBase.Tables("fk_wydruk_faktur_wg_kontrahentow"),fk_wydruk_faktur_wg_kontrahentowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_faktur_wg_kontrahentow) Is Nothing) Then
                Me.tablefk_wydruk_faktur_wg_kontrahentow.InitVars
            End If
        End If
        Me.tablefk_wydruk_faktur_wg_dziennikow = CType(MyBase.Tables("fk_wydruk_faktur_wg_dziennikow"),fk_wydruk_faktur_wg_dziennikowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_faktur_wg_dziennikow) Is Nothing) Then
                Me.tablefk_wydruk_faktur_wg_dziennikow.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetRejestryVAT"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetRejestryVAT.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerejestry = New rejestryDataTable()
        MyBase.Tables.Add(Me.tablerejestry)
        Me.tablefk_rejestry_vat_wykaz_faktur = New fk_rejestry_vat_wykaz_fakturDataTable()
        MyBase.Tables.Add(Me.tablefk_rejestry_vat_wykaz_faktur)
        Me.tablefaktury = New fakturyDataTable()
        MyBase.Tables.Add(Me.tablefaktury)
        Me.tablevat = New vatDataTable()
        MyBase.Tables.Add(Me.tablevat)
        Me.tablefk_wydruk_rejestr_vat = New fk_wydruk_rejestr_vatDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_rejestr_vat)
        Me.tablefk_wydruk_sumy_rejestrow_vat = New fk_wydruk_sumy_rejestrow_vatDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_sumy_rejestrow_vat)
        Me.tablefk_wydruk_faktur_wg_kontrahentow = New fk_wydruk_faktur_wg_kontrahentowDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_faktur_wg_kontrahentow)
        Me.tablefk_wydruk_faktur_wg_dziennikow = New fk_wydruk_faktur_wg_dziennikowDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_faktur_wg_dziennikow)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerejestry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rejestry_vat_wykaz_faktur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefaktury() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_rejestr_vat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_sumy_rejestrow_vat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_faktur_wg_kontrahentow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_faktur_wg_dziennikow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetRejestryVAT = New DataSetRejestryVAT()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rejestryDataTable
        Inherits Global.System.Data.TypedTableBase(Of rejestryRow)
        
        Private columnid_rejestr As Global.System.Data.DataColumn
        
        Private columnid_okres_bilansowy As Global.System.Data.DataColumn
        
        Private columnrejestr As Global.System.Data.DataColumn
        
        Private columntyp_rejestru As Global.System.Data.DataColumn
        
        Private columnnazwa_rejestru As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rejestry"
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
        Public ReadOnly Property id_rejestrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_rejestr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property id_okres_bilansowyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_okres_bilansowy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rejestrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrejestr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typ_rejestruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntyp_rejestru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_rejestruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_rejestru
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rejestryRow
            Get
                Return CType(Me.Rows(index),rejestryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rejestryRowChanging As rejestryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rejestryRowChanged As rejestryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rejestryRowDeleting As rejestryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rejestryRowDeleted As rejestryRowChangeEventHandler
        
    End Class
    
End Class
