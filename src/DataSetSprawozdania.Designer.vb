Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetSprawozdania"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Private tablefk_sprawozdania_rzsk As fk_sprawozdania_rzskDataTable
    
    Private tablesprawozdania As sprawozdaniaDataTable
    
    Private tablefk_sprawozdania_symbole As fk_sprawozdania_symboleDataTable
    
    Private tablefk_znak As fk_znakDataTable
    
    Private tablefk_sprawozdania_rzsp As fk_sprawozdania_rzspDataTable
    
    Private tablefk_sprawozdania_bilans As fk_sprawozdania_bilansDataTable
    
    Private tablefk_sprawozdania_funkcja_vat7_2009 As fk_sprawozdania_funkcja_vat7_2009DataTable
    
    Private tablefk_sprawozdania_funkcja_pit5_2009 As fk_sprawozdania_funkcja_pit5_2009DataTable
    
    Private tablefk_sprawozdania_funkcja_pit5l_2009 As fk_sprawozdania_funkcja_pit5l_2009DataTable
    
    Private tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2 As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable
    
    Private tablefk_sprawozdania_funkcja_wyniki_dzialalnosci As fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable
    
    Private tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy As fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable
    
    Private tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki As fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiDataTable
    
    Private tablefk_sprawozdania_funkcja_vat7_2010 As fk_sprawozdania_funkcja_vat7_2010DataTable
    
    Private tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable
    
    Private tablefk_sprawozdania_funkcja_vat7_2011 As fk_sprawozdania_funkcja_vat7_2011DataTable
    
    Private tablefk_sprawozdania_funkcja_vat7_2013 As fk_sprawozdania_funkcja_vat7_2013DataTable
    
    Private tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1 As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable
    
    Private tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiDataTable
    
    Private tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiDataTable
    
    Private tablefk_sprawozdania_funkcja_vat7_2013_2 As fk_sprawozdania_funkcja_vat7_2013_2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("fk_sprawozdania_rzsk")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_rzskDataTable(ds.Tables("fk_sprawozdania_rzsk")))
            End If
            If (Not (ds.Tables("sprawozdania")) Is Nothing) Then
                MyBase.Tables.Add(New sprawozdaniaDataTable(ds.Tables("sprawozdania")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_symbole")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_symboleDataTable(ds.Tables("fk_sprawozdania_symbole")))
            End If
            If (Not (ds.Tables("fk_znak")) Is Nothing) Then
                MyBase.Tables.Add(New fk_znakDataTable(ds.Tables("fk_znak")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_rzsp")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_rzspDataTable(ds.Tables("fk_sprawozdania_rzsp")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_bilans")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_bilansDataTable(ds.Tables("fk_sprawozdania_bilans")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_vat7_2009")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_vat7_2009DataTable(ds.Tables("fk_sprawozdania_funkcja_vat7_2009")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_pit5_2009")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_pit5_2009DataTable(ds.Tables("fk_sprawozdania_funkcja_pit5_2009")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_pit5l_2009")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_pit5l_2009DataTable(ds.Tables("fk_sprawozdania_funkcja_pit5l_2009")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable(ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable(ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable(ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiDataTable(ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_vat7_2010")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_vat7_2010DataTable(ds.Tables("fk_sprawozdania_funkcja_vat7_2010")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable(ds.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_vat7_2011")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_vat7_2011DataTable(ds.Tables("fk_sprawozdania_funkcja_vat7_2011")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_vat7_2013")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_vat7_2013DataTable(ds.Tables("fk_sprawozdania_funkcja_vat7_2013")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable(ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiDataTable(ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiDataTable(ds.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki")))
            End If
            If (Not (ds.Tables("fk_sprawozdania_funkcja_vat7_2013_2")) Is Nothing) Then
                MyBase.Tables.Add(New fk_sprawozdania_funkcja_vat7_2013_2DataTable(ds.Tables("fk_sprawozdania_funkcja_vat7_2013_2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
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
    Public ReadOnly Property fk_sprawozdania_rzsk() As fk_sprawozdania_rzskDataTable
        Get
            Return Me.tablefk_sprawozdania_rzsk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sprawozdania() As sprawozdaniaDataTable
        Get
            Return Me.tablesprawozdania
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_symbole() As fk_sprawozdania_symboleDataTable
        Get
            Return Me.tablefk_sprawozdania_symbole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_znak() As fk_znakDataTable
        Get
            Return Me.tablefk_znak
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_rzsp() As fk_sprawozdania_rzspDataTable
        Get
            Return Me.tablefk_sprawozdania_rzsp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_bilans() As fk_sprawozdania_bilansDataTable
        Get
            Return Me.tablefk_sprawozdania_bilans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_vat7_2009() As fk_sprawozdania_funkcja_vat7_2009DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_vat7_2009
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_pit5_2009() As fk_sprawozdania_funkcja_pit5_2009DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_pit5_2009
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_pit5l_2009() As fk_sprawozdania_funkcja_pit5l_2009DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_pit5l_2009
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_wyniki_dzialalnosci() As fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy() As fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki() As fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiDataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_vat7_2010() As fk_sprawozdania_funkcja_vat7_2010DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_vat7_2010
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo() As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_vat7_2011() As fk_sprawozdania_funkcja_vat7_2011DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_vat7_2011
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_vat7_2013() As fk_sprawozdania_funkcja_vat7_2013DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_vat7_2013
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiDataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiDataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_sprawozdania_funkcja_vat7_2013_2() As fk_sprawozdania_funkcja_vat7_2013_2DataTable
        Get
            Return Me.tablefk_sprawozdania_funkcja_vat7_2013_2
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
        Dim cln As DataSetSprawozdania = CType(MyBase.Clone,DataSetSprawozdania)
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
    
End Class
