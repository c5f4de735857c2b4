'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetDekretowanie"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Private tablefk_dekretowanie_bufor As fk_dekretowanie_buforDataTable
    
    Private tablefk_dekretowanie_wykaz_dekretow As fk_dekretowanie_wykaz_dekretowDataTable
    
    Private tablefk_dekretowanie_wykaz_brakujacych_kont As fk_dekretowanie_wykaz_brakujacych_kontDataTable
    
    Private tablebazy As bazyDataTable
    
    Private tablemiejsca As miejscaDataTable
    
    Private tableoperacje As operacjeDataTable
    
    Private tablewzorce_ksiegowan As wzorce_ksiegowanDataTable
    
    Private tablepolecenia_ksiegowania As polecenia_ksiegowaniaDataTable
    
    Private tableelementy As elementyDataTable
    
    Private tablewzorce_ksiegowan_pozycje As wzorce_ksiegowan_pozycjeDataTable
    
    Private tablefk_dekretowanie_wzorce_ksiegowania_dekrety As fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable
    
    Private tablevat As vatDataTable
    
    Private tablekonta_bankowe As konta_bankoweDataTable
    
    Private tabledekrety As dekretyDataTable
    
    Private tablefk_dekretowanie_bufor_atrybuty As fk_dekretowanie_bufor_atrybutyDataTable
    
    Private tablefk_dekretowanie_wykaz_atrybutow As fk_dekretowanie_wykaz_atrybutowDataTable
    
    Private tablearkusz_kontrolny As arkusz_kontrolnyDataTable
    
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
            If (Not (ds.Tables("fk_dekretowanie_bufor")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_buforDataTable(ds.Tables("fk_dekretowanie_bufor")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wykaz_dekretow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wykaz_dekretowDataTable(ds.Tables("fk_dekretowanie_wykaz_dekretow")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wykaz_brakujacych_kont")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wykaz_brakujacych_kontDataTable(ds.Tables("fk_dekretowanie_wykaz_brakujacych_kont")))
            End If
            If (Not (ds.Tables("bazy")) Is Nothing) Then
                MyBase.Tables.Add(New bazyDataTable(ds.Tables("bazy")))
            End If
            If (Not (ds.Tables("miejsca")) Is Nothing) Then
                MyBase.Tables.Add(New miejscaDataTable(ds.Tables("miejsca")))
            End If
            If (Not (ds.Tables("operacje")) Is Nothing) Then
                MyBase.Tables.Add(New operacjeDataTable(ds.Tables("operacje")))
            End If
            If (Not (ds.Tables("wzorce_ksiegowan")) Is Nothing) Then
                MyBase.Tables.Add(New wzorce_ksiegowanDataTable(ds.Tables("wzorce_ksiegowan")))
            End If
            If (Not (ds.Tables("polecenia_ksiegowania")) Is Nothing) Then
                MyBase.Tables.Add(New polecenia_ksiegowaniaDataTable(ds.Tables("polecenia_ksiegowania")))
            End If
            If (Not (ds.Tables("elementy")) Is Nothing) Then
                MyBase.Tables.Add(New elementyDataTable(ds.Tables("elementy")))
            End If
            If (Not (ds.Tables("wzorce_ksiegowan_pozycje")) Is Nothing) Then
                MyBase.Tables.Add(New wzorce_ksiegowan_pozycjeDataTable(ds.Tables("wzorce_ksiegowan_pozycje")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wzorce_ksiegowania_dekrety")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable(ds.Tables("fk_dekretowanie_wzorce_ksiegowania_dekrety")))
            End If
            If (Not (ds.Tables("vat")) Is Nothing) Then
                MyBase.Tables.Add(New vatDataTable(ds.Tables("vat")))
            End If
            If (Not (ds.Tables("konta_bankowe")) Is Nothing) Then
                MyBase.Tables.Add(New konta_bankoweDataTable(ds.Tables("konta_bankowe")))
            End If
            If (Not (ds.Tables("dekrety")) Is Nothing) Then
                MyBase.Tables.Add(New dekretyDataTable(ds.Tables("dekrety")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_bufor_atrybuty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_bufor_atrybutyDataTable(ds.Tables("fk_dekretowanie_bufor_atrybuty")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wykaz_atrybutow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wykaz_atrybutowDataTable(ds.Tables("fk_dekretowanie_wykaz_atrybutow")))
            End If
            If (Not (ds.Tables("arkusz_kontrolny")) Is Nothing) Then
                MyBase.Tables.Add(New arkusz_kontrolnyDataTable(ds.Tables("arkusz_kontrolny")))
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
    Public ReadOnly Property fk_dekretowanie_bufor() As fk_dekretowanie_buforDataTable
        Get
            Return Me.tablefk_dekretowanie_bufor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_dekretowanie_wykaz_dekretow() As fk_dekretowanie_wykaz_dekretowDataTable
        Get
            Return Me.tablefk_dekretowanie_wykaz_dekretow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_dekretowanie_wykaz_brakujacych_kont() As fk_dekretowanie_wykaz_brakujacych_kontDataTable
        Get
            Return Me.tablefk_dekretowanie_wykaz_brakujacych_kont
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bazy() As bazyDataTable
        Get
            Return Me.tablebazy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property miejsca() As miejscaDataTable
        Get
            Return Me.tablemiejsca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property operacje() As operacjeDataTable
        Get
            Return Me.tableoperacje
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property wzorce_ksiegowan() As wzorce_ksiegowanDataTable
        Get
            Return Me.tablewzorce_ksiegowan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property polecenia_ksiegowania() As polecenia_ksiegowaniaDataTable
        Get
            Return Me.tablepolecenia_ksiegowania
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property elementy() As elementyDataTable
        Get
            Return Me.tableelementy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property wzorce_ksiegowan_pozycje() As wzorce_ksiegowan_pozycjeDataTable
        Get
            Return Me.tablewzorce_ksiegowan_pozycje
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_dekretowanie_wzorce_ksiegowania_dekrety() As fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable
        Get
            Return Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety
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
    Public ReadOnly Property konta_bankowe() As konta_bankoweDataTable
        Get
            Return Me.tablekonta_bankowe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dekrety() As dekretyDataTable
        Get
            Return Me.tabledekrety
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_dekretowanie_bufor_atrybuty() As fk_dekretowanie_bufor_atrybutyDataTable
        Get
            Return Me.tablefk_dekretowanie_bufor_atrybuty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_dekretowanie_wykaz_atrybutow() As fk_dekretowanie_wykaz_atrybutowDataTable
        Get
            Return Me.tablefk_dekretowanie_wykaz_atrybutow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property arkusz_kontrolny() As arkusz_kontrolnyDataTable
        Get
            Return Me.tablearkusz_kontrolny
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
        Dim cln As DataSetDekretowanie = CType(MyBase.Clone,DataSetDekretowanie)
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
            If (Not (ds.Tables("fk_dekretowanie_bufor")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_buforDataTable(ds.Tables("fk_dekretowanie_bufor")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wykaz_dekretow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wykaz_dekretowDataTable(ds.Tables("fk_dekretowanie_wykaz_dekretow")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wykaz_brakujacych_kont")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wykaz_brakujacych_kontDataTable(ds.Tables("fk_dekretowanie_wykaz_brakujacych_kont")))
            End If
            If (Not (ds.Tables("bazy")) Is Nothing) Then
                MyBase.Tables.Add(New bazyDataTable(ds.Tables("bazy")))
            End If
            If (Not (ds.Tables("miejsca")) Is Nothing) Then
                MyBase.Tables.Add(New miejscaDataTable(ds.Tables("miejsca")))
            End If
            If (Not (ds.Tables("operacje")) Is Nothing) Then
                MyBase.Tables.Add(New operacjeDataTable(ds.Tables("operacje")))
            End If
            If (Not (ds.Tables("wzorce_ksiegowan")) Is Nothing) Then
                MyBase.Tables.Add(New wzorce_ksiegowanDataTable(ds.Tables("wzorce_ksiegowan")))
            End If
            If (Not (ds.Tables("polecenia_ksiegowania")) Is Nothing) Then
                MyBase.Tables.Add(New polecenia_ksiegowaniaDataTable(ds.Tables("polecenia_ksiegowania")))
            End If
            If (Not (ds.Tables("elementy")) Is Nothing) Then
                MyBase.Tables.Add(New elementyDataTable(ds.Tables("elementy")))
            End If
            If (Not (ds.Tables("wzorce_ksiegowan_pozycje")) Is Nothing) Then
                MyBase.Tables.Add(New wzorce_ksiegowan_pozycjeDataTable(ds.Tables("wzorce_ksiegowan_pozycje")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wzorce_ksiegowania_dekrety")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable(ds.Tables("fk_dekretowanie_wzorce_ksiegowania_dekrety")))
            End If
            If (Not (ds.Tables("vat")) Is Nothing) Then
                MyBase.Tables.Add(New vatDataTable(ds.Tables("vat")))
            End If
            If (Not (ds.Tables("konta_bankowe")) Is Nothing) Then
                MyBase.Tables.Add(New konta_bankoweDataTable(ds.Tables("konta_bankowe")))
            End If
            If (Not (ds.Tables("dekrety")) Is Nothing) Then
                MyBase.Tables.Add(New dekretyDataTable(ds.Tables("dekrety")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_bufor_atrybuty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_bufor_atrybutyDataTable(ds.Tables("fk_dekretowanie_bufor_atrybuty")))
            End If
            If (Not (ds.Tables("fk_dekretowanie_wykaz_atrybutow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_dekretowanie_wykaz_atrybutowDataTable(ds.Tables("fk_dekretowanie_wykaz_atrybutow")))
            End If
            If (Not (ds.Tables("arkusz_kontrolny")) Is Nothing) Then
                MyBase.Tables.Add(New arkusz_kontrolnyDataTable(ds.Tables("arkusz_kontrolny")))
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
        Me.tablefk_dekretowanie_bufor = CType(MyBase.Tables("fk_dekretowanie_bufor"),fk_dekretowanie_buforDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_dekretowanie_bufor) Is Nothing) Then
                Me.tablefk_dekretowanie_bufor.InitVars
            End If
        End If
        Me.tablefk_dekretowanie_wykaz_dekretow = CType(MyBase.Tables("fk_dekretowanie_wykaz_dekretow"),fk_dekretowanie_wykaz_dekretowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_dekretowanie_wykaz_dekretow) Is Nothing) Then
                Me.tablefk_dekretowanie_wykaz_dekretow.InitVars
            End If
        End If
        Me.tablefk_dekretowanie_wykaz_brakujacych_kont = CType(MyBase.Tables("fk_dekretowanie_wykaz_brakujacych_kont"),fk_dekretowanie_wykaz_brakujacych_kontDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_dekretowanie_wykaz_brakujacych_kont) Is Nothing) Then
                Me.tablefk_dekretowanie_wykaz_brakujacych_kont.InitVars
            End If
        End If
        Me.tablebazy = CType(MyBase.Tables("bazy"),bazyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebazy) Is Nothing) Then
                Me.tablebazy.InitVars
            End If
        End If
        Me.tablemiejsca = CType(MyBase.Tables("miejsca"),miejscaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemiejsca) Is Nothing) Then
                Me.tablemiejsca.InitVars
            End If
        End If
        Me.tableoperacje = CType(MyBase.Tables("operacje"),operacjeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoperacje) Is Nothing) Then
                Me.tableoperacje.InitVars
            End If
        End If
        Me.tablewzorce_ksiegowan = CType(MyBase.Tables("wzorce_ksiegowan"),wzorce_ksiegowanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewzorce_ksiegowan) Is Nothing) Then
                Me.tablewzorce_ksiegowan.InitVars
            End If
        End If
        Me.tablepolecenia_ksiegowania = CType(MyBase.Tables("polecenia_ksiegowania"),polecenia_ksiegowaniaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepolecenia_ksiegowania) Is Nothing) Then
                Me.tablepolecenia_ksiegowania.InitVars
            End If
        End If
        Me.tableelementy = CType(MyBase.Tables("elementy"),elementyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableelementy) Is Nothing) Then
                Me.tableelementy.InitVars
            End If
        End If
        Me.tablewzorce_ksiegowan_pozycje = CType(MyBase.Tables("wzorce_ksiegowan_pozycje"),wzorce_ksiegowan_pozycjeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewzorce_ksiegowan_pozycje) Is Nothing) Then
                Me.tablewzorce_ksiegowan_pozycje.InitVars
            End If
        End If
        Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety = CType(MyBase.Tables("fk_dekretowanie_wzorce_ksiegowania_dekrety"),fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety) Is Nothing) Then
                Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.InitVars
            End If
        End If
        Me.tablevat = CType(MyBase.Tables("vat"),vatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevat) Is Nothing) Then
                Me.tablevat.InitVars
            End If
        End If
        Me.tablekonta_bankowe = CType(MyBase.Tables("konta_bankowe"),konta_bankoweDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekonta_bankowe) Is Nothing) Then
                Me.tablekonta_bankowe.InitVars
            End If
        End If
        Me.tabledekrety = CType(MyBase.Tables("dekrety"),dekretyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledekrety) Is Nothing) Then
                Me.tabledekrety.InitVars
            End If
        End If
        Me.tablefk_dekretowanie_bufor_atrybuty = CType(MyBase.Tables("fk_dekretowanie_bufor_atrybuty"),fk_dekretowanie_bufor_atrybutyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_dekretowanie_bufor_atrybuty) Is Nothing) Then
                Me.tablefk_dekretowanie_bufor_atrybuty.InitVars
            End If
        End If
        Me.tablefk_dekretowanie_wykaz_atrybutow = CType(MyBase.Tables("fk_dekretowanie_wykaz_atrybutow"),fk_dekretowanie_wykaz_atrybutowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_dekretowanie_wykaz_atrybutow) Is Nothing) Then
                Me.tablefk_dekretowanie_wykaz_atrybutow.InitVars
            End If
        End If
        Me.tablearkusz_kontrolny = CType(MyBase.Tables("arkusz_kontrolny"),arkusz_kontrolnyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearkusz_kontrolny) Is Nothing) Then
                Me.tablearkusz_kontrolny.InitVars
            End If
        End If
    End Sub
    
End Class
