'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetKonta"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class DataSetKonta
    Inherits Global.System.Data.DataSet

    Private tablefk_wydruk_sald_obrotow As fk_wydruk_sald_obrotowDataTable

    Private tablefk_wydruk_sald_obrotow_odwrotne As fk_wydruk_sald_obrotow_odwrotneDataTable

    Private tablefk_wydruk_bilansu_otwarcia As fk_wydruk_bilansu_otwarciaDataTable

    Private tablefk_wydruk_obrotow_i_bilansu_otwarcia As fk_wydruk_obrotow_i_bilansu_otwarciaDataTable

    Private tablefk_wydruk_planu_kont As fk_wydruk_planu_kontDataTable

    Private tablefk_wydruk_sald As fk_wydruk_saldDataTable

    Private tablekonta_syntetyczne As konta_syntetyczneDataTable

    Private tableatrybuty_kont As atrybuty_kontDataTable

    Private tablerodzaje_atrybutow As rodzaje_atrybutowDataTable

    Private tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia As fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("fk_wydruk_sald_obrotow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_sald_obrotowDataTable(ds.Tables("fk_wydruk_sald_obrotow")))
            End If
            If (Not (ds.Tables("fk_wydruk_sald_obrotow_odwrotne")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_sald_obrotow_odwrotneDataTable(ds.Tables("fk_wydruk_sald_obrotow_odwrotne")))
            End If
            If (Not (ds.Tables("fk_wydruk_bilansu_otwarcia")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_bilansu_otwarciaDataTable(ds.Tables("fk_wydruk_bilansu_otwarcia")))
            End If
            If (Not (ds.Tables("fk_wydruk_obrotow_i_bilansu_otwarcia")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_obrotow_i_bilansu_otwarciaDataTable(ds.Tables("fk_wydruk_obrotow_i_bilansu_otwarcia")))
            End If
            If (Not (ds.Tables("fk_wydruk_planu_kont")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_planu_kontDataTable(ds.Tables("fk_wydruk_planu_kont")))
            End If
            If (Not (ds.Tables("fk_wydruk_sald")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_saldDataTable(ds.Tables("fk_wydruk_sald")))
            End If
            If (Not (ds.Tables("konta_syntetyczne")) Is Nothing) Then
                MyBase.Tables.Add(New konta_syntetyczneDataTable(ds.Tables("konta_syntetyczne")))
            End If
            If (Not (ds.Tables("atrybuty_kont")) Is Nothing) Then
                MyBase.Tables.Add(New atrybuty_kontDataTable(ds.Tables("atrybuty_kont")))
            End If
            If (Not (ds.Tables("rodzaje_atrybutow")) Is Nothing) Then
                MyBase.Tables.Add(New rodzaje_atrybutowDataTable(ds.Tables("rodzaje_atrybutow")))
            End If
            If (Not (ds.Tables("fk_wydruk_obrotow_sald_i_bilansu_otwarcia")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable(ds.Tables("fk_wydruk_obrotow_sald_i_bilansu_otwarcia")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fk_wydruk_sald_obrotow() As fk_wydruk_sald_obrotowDataTable
        Get
            Return Me.tablefk_wydruk_sald_obrotow
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fk_wydruk_sald_obrotow_odwrotne() As fk_wydruk_sald_obrotow_odwrotneDataTable
        Get
            Return Me.tablefk_wydruk_sald_obrotow_odwrotne
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fk_wydruk_bilansu_otwarcia() As fk_wydruk_bilansu_otwarciaDataTable
        Get
            Return Me.tablefk_wydruk_bilansu_otwarcia
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fk_wydruk_obrotow_i_bilansu_otwarcia() As fk_wydruk_obrotow_i_bilansu_otwarciaDataTable
        Get
            Return Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fk_wydruk_planu_kont() As fk_wydruk_planu_kontDataTable
        Get
            Return Me.tablefk_wydruk_planu_kont
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fk_wydruk_sald() As fk_wydruk_saldDataTable
        Get
            Return Me.tablefk_wydruk_sald
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property konta_syntetyczne() As konta_syntetyczneDataTable
        Get
            Return Me.tablekonta_syntetyczne
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property atrybuty_kont() As atrybuty_kontDataTable
        Get
            Return Me.tableatrybuty_kont
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rodzaje_atrybutow() As rodzaje_atrybutowDataTable
        Get
            Return Me.tablerodzaje_atrybutow
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fk_wydruk_obrotow_sald_i_bilansu_otwarcia() As fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable
        Get
            Return Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetKonta = CType(MyBase.Clone, DataSetKonta)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("fk_wydruk_sald_obrotow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_sald_obrotowDataTable(ds.Tables("fk_wydruk_sald_obrotow")))
            End If
            If (Not (ds.Tables("fk_wydruk_sald_obrotow_odwrotne")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_sald_obrotow_odwrotneDataTable(ds.Tables("fk_wydruk_sald_obrotow_odwrotne")))
            End If
            If (Not (ds.Tables("fk_wydruk_bilansu_otwarcia")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_bilansu_otwarciaDataTable(ds.Tables("fk_wydruk_bilansu_otwarcia")))
            End If
            If (Not (ds.Tables("fk_wydruk_obrotow_i_bilansu_otwarcia")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_obrotow_i_bilansu_otwarciaDataTable(ds.Tables("fk_wydruk_obrotow_i_bilansu_otwarcia")))
            End If
            If (Not (ds.Tables("fk_wydruk_planu_kont")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_planu_kontDataTable(ds.Tables("fk_wydruk_planu_kont")))
            End If
            If (Not (ds.Tables("fk_wydruk_sald")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_saldDataTable(ds.Tables("fk_wydruk_sald")))
            End If
            If (Not (ds.Tables("konta_syntetyczne")) Is Nothing) Then
                MyBase.Tables.Add(New konta_syntetyczneDataTable(ds.Tables("konta_syntetyczne")))
            End If
            If (Not (ds.Tables("atrybuty_kont")) Is Nothing) Then
                MyBase.Tables.Add(New atrybuty_kontDataTable(ds.Tables("atrybuty_kont")))
            End If
            If (Not (ds.Tables("rodzaje_atrybutow")) Is Nothing) Then
                MyBase.Tables.Add(New rodzaje_atrybutowDataTable(ds.Tables("rodzaje_atrybutow")))
            End If
            If (Not (ds.Tables("fk_wydruk_obrotow_sald_i_bilansu_otwarcia")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable(ds.Tables("fk_wydruk_obrotow_sald_i_bilansu_otwarcia")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablefk_wydruk_sald_obrotow = CType(MyBase.Tables("fk_wydruk_sald_obrotow"), fk_wydruk_sald_obrotowDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_wydruk_sald_obrotow) Is Nothing) Then
                Me.tablefk_wydruk_sald_obrotow.InitVars()
            End If
        End If
        Me.tablefk_wydruk_sald_obrotow_odwrotne = CType(MyBase.Tables("fk_wydruk_sald_obrotow_odwrotne"), fk_wydruk_sald_obrotow_odwrotneDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_wydruk_sald_obrotow_odwrotne) Is Nothing) Then
                Me.tablefk_wydruk_sald_obrotow_odwrotne.InitVars()
            End If
        End If
        Me.tablefk_wydruk_bilansu_otwarcia = CType(MyBase.Tables("fk_wydruk_bilansu_otwarcia"), fk_wydruk_bilansu_otwarciaDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_wydruk_bilansu_otwarcia) Is Nothing) Then
                Me.tablefk_wydruk_bilansu_otwarcia.InitVars()
            End If
        End If
        Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia = CType(MyBase.Tables("fk_wydruk_obrotow_i_bilansu_otwarcia"), fk_wydruk_obrotow_i_bilansu_otwarciaDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia) Is Nothing) Then
                Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.InitVars()
            End If
        End If
        Me.tablefk_wydruk_planu_kont = CType(MyBase.Tables("fk_wydruk_planu_kont"), fk_wydruk_planu_kontDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_wydruk_planu_kont) Is Nothing) Then
                Me.tablefk_wydruk_planu_kont.InitVars()
            End If
        End If
        Me.tablefk_wydruk_sald = CType(MyBase.Tables("fk_wydruk_sald"), fk_wydruk_saldDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_wydruk_sald) Is Nothing) Then
                Me.tablefk_wydruk_sald.InitVars()
            End If
        End If
        Me.tablekonta_syntetyczne = CType(MyBase.Tables("konta_syntetyczne"), konta_syntetyczneDataTable)
        If (initTable = True) Then
            If (Not (Me.tablekonta_syntetyczne) Is Nothing) Then
                Me.tablekonta_syntetyczne.InitVars()
            End If
        End If
        Me.tableatrybuty_kont = CType(MyBase.Tables("atrybuty_kont"), atrybuty_kontDataTable)
        If (initTable = True) Then
            If (Not (Me.tableatrybuty_kont) Is Nothing) Then
                Me.tableatrybuty_kont.InitVars()
            End If
        End If
        Me.tablerodzaje_atrybutow = CType(MyBase.Tables("rodzaje_atrybutow"), rodzaje_atrybutowDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerodzaje_atrybutow) Is Nothing) Then
                Me.tablerodzaje_atrybutow.InitVars()
            End If
        End If
        Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia = CType(MyBase.Tables("fk_wydruk_obrotow_sald_i_bilansu_otwarcia"), fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia) Is Nothing) Then
                Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "DataSetKonta"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetKonta.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefk_wydruk_sald_obrotow = New fk_wydruk_sald_obrotowDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_sald_obrotow)
        Me.tablefk_wydruk_sald_obrotow_odwrotne = New fk_wydruk_sald_obrotow_odwrotneDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_sald_obrotow_odwrotne)
        Me.tablefk_wydruk_bilansu_otwarcia = New fk_wydruk_bilansu_otwarciaDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_bilansu_otwarcia)
        Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia = New fk_wydruk_obrotow_i_bilansu_otwarciaDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia)
        Me.tablefk_wydruk_planu_kont = New fk_wydruk_planu_kontDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_planu_kont)
        Me.tablefk_wydruk_sald = New fk_wydruk_saldDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_sald)
        Me.tablekonta_syntetyczne = New konta_syntetyczneDataTable()
        MyBase.Tables.Add(Me.tablekonta_syntetyczne)
        Me.tableatrybuty_kont = New atrybuty_kontDataTable()
        MyBase.Tables.Add(Me.tableatrybuty_kont)
        Me.tablerodzaje_atrybutow = New rodzaje_atrybutowDataTable()
        MyBase.Tables.Add(Me.tablerodzaje_atrybutow)
        Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia = New fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_wydruk_sald_obrotow() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_wydruk_sald_obrotow_odwrotne() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_wydruk_bilansu_otwarcia() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_wydruk_obrotow_i_bilansu_otwarcia() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_wydruk_planu_kont() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_wydruk_sald() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializekonta_syntetyczne() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeatrybuty_kont() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializerodzaje_atrybutow() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_wydruk_obrotow_sald_i_bilansu_otwarcia() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetKonta = New DataSetKonta()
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
