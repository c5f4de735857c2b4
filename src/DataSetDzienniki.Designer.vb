Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetDzienniki"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Private tablefk_wydruk_dekretow_z_dziennika As fk_wydruk_dekretow_z_dziennikaDataTable
    
    Private tablefk_wydruk_dziennikow As fk_wydruk_dziennikowDataTable
    
    Private tabledzienniki As dziennikiDataTable
    
    Private tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable
    
    Private tablefk_wydruk_wyszukiwanie_pozycji As fk_wydruk_wyszukiwanie_pozycjiDataTable
    
    Private tablefk_wydruk_historia_obrotow As fk_wydruk_historia_obrotowDataTable
    
    Private tablefk_wydruk_raportu_kasowego_z_konta As fk_wydruk_raportu_kasowego_z_kontaDataTable
    
    Private tabledokumenty As dokumentyDataTable
    
    Private tablefk_wydruk_kpkw As fk_wydruk_kpkwDataTable
    
    Private tablefk_wydruk_raportu_bankowego_z_konta As fk_wydruk_raportu_bankowego_z_kontaDataTable
    
    Private tablefk_wydruk_pk As fk_wydruk_pkDataTable
    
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
            If (Not (ds.Tables("fk_wydruk_dekretow_z_dziennika")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_dekretow_z_dziennikaDataTable(ds.Tables("fk_wydruk_dekretow_z_dziennika")))
            End If
            If (Not (ds.Tables("fk_wydruk_dziennikow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_dziennikowDataTable(ds.Tables("fk_wydruk_dziennikow")))
            End If
            If (Not (ds.Tables("dzienniki")) Is Nothing) Then
                MyBase.Tables.Add(New dziennikiDataTable(ds.Tables("dzienniki")))
            End If
            If (Not (ds.Tables("fk_wydruk_transakcji_w_ukladzie_kont_analitycznych")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable(ds.Tables("fk_wydruk_transakcji_w_ukladzie_kont_analitycznych")))
            End If
            If (Not (ds.Tables("fk_wydruk_wyszukiwanie_pozycji")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_wyszukiwanie_pozycjiDataTable(ds.Tables("fk_wydruk_wyszukiwanie_pozycji")))
            End If
            If (Not (ds.Tables("fk_wydruk_historia_obrotow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_historia_obrotowDataTable(ds.Tables("fk_wydruk_historia_obrotow")))
            End If
            If (Not (ds.Tables("fk_wydruk_raportu_kasowego_z_konta")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_raportu_kasowego_z_kontaDataTable(ds.Tables("fk_wydruk_raportu_kasowego_z_konta")))
            End If
            If (Not (ds.Tables("dokumenty")) Is Nothing) Then
                MyBase.Tables.Add(New dokumentyDataTable(ds.Tables("dokumenty")))
            End If
            If (Not (ds.Tables("fk_wydruk_kpkw")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_kpkwDataTable(ds.Tables("fk_wydruk_kpkw")))
            End If
            If (Not (ds.Tables("fk_wydruk_raportu_bankowego_z_konta")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_raportu_bankowego_z_kontaDataTable(ds.Tables("fk_wydruk_raportu_bankowego_z_konta")))
            End If
            If (Not (ds.Tables("fk_wydruk_pk")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_pkDataTable(ds.Tables("fk_wydruk_pk")))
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
    Public ReadOnly Property fk_wydruk_dekretow_z_dziennika() As fk_wydruk_dekretow_z_dziennikaDataTable
        Get
            Return Me.tablefk_wydruk_dekretow_z_dziennika
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_dziennikow() As fk_wydruk_dziennikowDataTable
        Get
            Return Me.tablefk_wydruk_dziennikow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dzienniki() As dziennikiDataTable
        Get
            Return Me.tabledzienniki
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_transakcji_w_ukladzie_kont_analitycznych() As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable
        Get
            Return Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_wyszukiwanie_pozycji() As fk_wydruk_wyszukiwanie_pozycjiDataTable
        Get
            Return Me.tablefk_wydruk_wyszukiwanie_pozycji
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_historia_obrotow() As fk_wydruk_historia_obrotowDataTable
        Get
            Return Me.tablefk_wydruk_historia_obrotow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_raportu_kasowego_z_konta() As fk_wydruk_raportu_kasowego_z_kontaDataTable
        Get
            Return Me.tablefk_wydruk_raportu_kasowego_z_konta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dokumenty() As dokumentyDataTable
        Get
            Return Me.tabledokumenty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_kpkw() As fk_wydruk_kpkwDataTable
        Get
            Return Me.tablefk_wydruk_kpkw
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_raportu_bankowego_z_konta() As fk_wydruk_raportu_bankowego_z_kontaDataTable
        Get
            Return Me.tablefk_wydruk_raportu_bankowego_z_konta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_pk() As fk_wydruk_pkDataTable
        Get
            Return Me.tablefk_wydruk_pk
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
        Dim cln As DataSetDzienniki = CType(MyBase.Clone,DataSetDzienniki)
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
            If (Not (ds.Tables("fk_wydruk_dekretow_z_dziennika")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_dekretow_z_dziennikaDataTable(ds.Tables("fk_wydruk_dekretow_z_dziennika")))
            End If
            If (Not (ds.Tables("fk_wydruk_dziennikow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_dziennikowDataTable(ds.Tables("fk_wydruk_dziennikow")))
            End If
            If (Not (ds.Tables("dzienniki")) Is Nothing) Then
                MyBase.Tables.Add(New dziennikiDataTable(ds.Tables("dzienniki")))
            End If
            If (Not (ds.Tables("fk_wydruk_transakcji_w_ukladzie_kont_analitycznych")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable(ds.Tables("fk_wydruk_transakcji_w_ukladzie_kont_analitycznych")))
            End If
            If (Not (ds.Tables("fk_wydruk_wyszukiwanie_pozycji")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_wyszukiwanie_pozycjiDataTable(ds.Tables("fk_wydruk_wyszukiwanie_pozycji")))
            End If
            If (Not (ds.Tables("fk_wydruk_historia_obrotow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_historia_obrotowDataTable(ds.Tables("fk_wydruk_historia_obrotow")))
            End If
            If (Not (ds.Tables("fk_wydruk_raportu_kasowego_z_konta")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_raportu_kasowego_z_kontaDataTable(ds.Tables("fk_wydruk_raportu_kasowego_z_konta")))
            End If
            If (Not (ds.Tables("dokumenty")) Is Nothing) Then
                MyBase.Tables.Add(New dokumentyDataTable(ds.Tables("dokumenty")))
            End If
            If (Not (ds.Tables("fk_wydruk_kpkw")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_kpkwDataTable(ds.Tables("fk_wydruk_kpkw")))
            End If
            If (Not (ds.Tables("fk_wydruk_raportu_bankowego_z_konta")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_raportu_bankowego_z_kontaDataTable(ds.Tables("fk_wydruk_raportu_bankowego_z_konta")))
            End If
            If (Not (ds.Tables("fk_wydruk_pk")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_pkDataTable(ds.Tables("fk_wydruk_pk")))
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
        Me.tablefk_wydruk_dekretow_z_dziennika = CType(MyBase.Tables("fk_wydruk_dekretow_z_dziennika"),fk_wydruk_dekretow_z_dziennikaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_dekretow_z_dziennika) Is Nothing) Then
                Me.tablefk_wydruk_dekretow_z_dziennika.InitVars
            End If
        End If
        Me.tablefk_wydruk_dziennikow = CType(MyBase.Tables("fk_wydruk_dziennikow"),fk_wydruk_dziennikowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_dziennikow) Is Nothing) Then
                Me.tablefk_wydruk_dziennikow.InitVars
            End If
        End If
        Me.tabledzienniki = CType(MyBase.Tables("dzienniki"),dziennikiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledzienniki) Is Nothing) Then
                Me.tabledzienniki.InitVars
            End If
        End If
        Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych = CType(MyBase.Tables("fk_wydruk_transakcji_w_ukladzie_kont_analitycznych"),fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych) Is Nothing) Then
                Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.InitVars
            End If
        End If
        Me.tablefk_wydruk_wyszukiwanie_pozycji = CType(MyBase.Tables("fk_wydruk_wyszukiwanie_pozycji"),fk_wydruk_wyszukiwanie_pozycjiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_wyszukiwanie_pozycji) Is Nothing) Then
                Me.tablefk_wydruk_wyszukiwanie_pozycji.InitVars
            End If
        End If
        Me.tablefk_wydruk_historia_obrotow = CType(MyBase.Tables("fk_wydruk_historia_obrotow"),fk_wydruk_historia_obrotowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_historia_obrotow) Is Nothing) Then
                Me.tablefk_wydruk_historia_obrotow.InitVars
            End If
        End If
        Me.tablefk_wydruk_raportu_kasowego_z_konta = CType(MyBase.Tables("fk_wydruk_raportu_kasowego_z_konta"),fk_wydruk_raportu_kasowego_z_kontaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_raportu_kasowego_z_konta) Is Nothing) Then
                Me.tablefk_wydruk_raportu_kasowego_z_konta.InitVars
            End If
        End If
        Me.tabledokumenty = CType(MyBase.Tables("dokumenty"),dokumentyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledokumenty) Is Nothing) Then
                Me.tabledokumenty.InitVars
            End If
        End If
        Me.tablefk_wydruk_kpkw = CType(MyBase.Tables("fk_wydruk_kpkw"),fk_wydruk_kpkwDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_kpkw) Is Nothing) Then
                Me.tablefk_wydruk_kpkw.InitVars
            End If
        End If
        Me.tablefk_wydruk_raportu_bankowego_z_konta = CType(MyBase.Tables("fk_wydruk_raportu_bankowego_z_konta"),fk_wydruk_raportu_bankowego_z_kontaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_raportu_bankowego_z_konta) Is Nothing) Then
                Me.tablefk_wydruk_raportu_bankowego_z_konta.InitVars
            End If
        End If
        Me.tablefk_wydruk_pk = CType(MyBase.Tables("fk_wydruk_pk"),fk_wydruk_pkDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_pk) Is Nothing) Then
                Me.tablefk_wydruk_pk.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetDzienniki"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetDzienniki.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefk_wydruk_dekretow_z_dziennika = New fk_wydruk_dekretow_z_dziennikaDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_dekretow_z_dziennika)
        Me.tablefk_wydruk_dziennikow = New fk_wydruk_dziennikowDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_dziennikow)
        Me.tabledzienniki = New dziennikiDataTable()
        MyBase.Tables.Add(Me.tabledzienniki)
        Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych = New fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych)
        Me.tablefk_wydruk_wyszukiwanie_pozycji = New fk_wydruk_wyszukiwanie_pozycjiDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_wyszukiwanie_pozycji)
        Me.tablefk_wydruk_historia_obrotow = New fk_wydruk_historia_obrotowDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_historia_obrotow)
        Me.tablefk_wydruk_raportu_kasowego_z_konta = New fk_wydruk_raportu_kasowego_z_kontaDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_raportu_kasowego_z_konta)
        Me.tabledokumenty = New dokumentyDataTable()
        MyBase.Tables.Add(Me.tabledokumenty)
        Me.tablefk_wydruk_kpkw = New fk_wydruk_kpkwDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_kpkw)
        Me.tablefk_wydruk_raportu_bankowego_z_konta = New fk_wydruk_raportu_bankowego_z_kontaDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_raportu_bankowego_z_konta)
        Me.tablefk_wydruk_pk = New fk_wydruk_pkDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_pk)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_dekretow_z_dziennika() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_dziennikow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedzienniki() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_transakcji_w_ukladzie_kont_analitycznych() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_wyszukiwanie_pozycji() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_historia_obrotow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_raportu_kasowego_z_konta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedokumenty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_kpkw() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_raportu_bankowego_z_konta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_pk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
