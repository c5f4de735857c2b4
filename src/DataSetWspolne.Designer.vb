Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetWspolne"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetWspolne
    Inherits Global.System.Data.DataSet
    
    Private tablefk_wspolne_okresy As fk_wspolne_okresyDataTable
    
    Private tablefk_wspolne_konta_syntetyczne As fk_wspolne_konta_syntetyczneDataTable
    
    Private tablefk_wspolne_konta As fk_wspolne_kontaDataTable
    
    Private tablefk_wspolne_okresy_bilansowe As fk_wspolne_okresy_bilansoweDataTable
    
    Private tablefk_wspolne_naglowek_wydrukow As fk_wspolne_naglowek_wydrukowDataTable
    
    Private tableobiekty As obiektyDataTable
    
    Private tablefk_wspolne_rejestry As fk_wspolne_rejestryDataTable
    
    Private tablefk_wspolne_stawki_vat As fk_wspolne_stawki_vatDataTable
    
    Private tablefk_wspolne_typy_rejestrow As fk_wspolne_typy_rejestrowDataTable
    
    Private tablefk_wspolne_dzienniki As fk_wspolne_dziennikiDataTable
    
    Private tablefk_wspolne_typy_dziennikow As fk_wspolne_typy_dziennikowDataTable
    
    Private tablefk_wspolne_waluty As fk_wspolne_walutyDataTable
    
    Private tablefk_wspolne_rachunki_bankowe As fk_wspolne_rachunki_bankoweDataTable
    
    Private tablefk_wspolne_dane_firmy As fk_wspolne_dane_firmyDataTable
    
    Private tablefk_wspolne_funkcje As fk_wspolne_funkcjeDataTable
    
    Private tablefk_wspolne_strony_kodowe As fk_wspolne_strony_kodoweDataTable
    
    Private tablefk_wspolne_typy_obrotow As fk_wspolne_typy_obrotowDataTable
    
    Private tablefk_wspolne_sposoby_zaplaty As fk_wspolne_sposoby_zaplatyDataTable
    
    Private tablefk_wspolne_typy_zlego_dlugu As fk_wspolne_typy_zlego_dluguDataTable
    
    Private tablefk_wspolne_kontrola_duplikatow As fk_wspolne_kontrola_duplikatowDataTable
    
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
            If (Not (ds.Tables("fk_wspolne_okresy")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_okresyDataTable(ds.Tables("fk_wspolne_okresy")))
            End If
            If (Not (ds.Tables("fk_wspolne_konta_syntetyczne")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_konta_syntetyczneDataTable(ds.Tables("fk_wspolne_konta_syntetyczne")))
            End If
            If (Not (ds.Tables("fk_wspolne_konta")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_kontaDataTable(ds.Tables("fk_wspolne_konta")))
            End If
            If (Not (ds.Tables("fk_wspolne_okresy_bilansowe")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_okresy_bilansoweDataTable(ds.Tables("fk_wspolne_okresy_bilansowe")))
            End If
            If (Not (ds.Tables("fk_wspolne_naglowek_wydrukow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_naglowek_wydrukowDataTable(ds.Tables("fk_wspolne_naglowek_wydrukow")))
            End If
            If (Not (ds.Tables("obiekty")) Is Nothing) Then
                MyBase.Tables.Add(New obiektyDataTable(ds.Tables("obiekty")))
            End If
            If (Not (ds.Tables("fk_wspolne_rejestry")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_rejestryDataTable(ds.Tables("fk_wspolne_rejestry")))
            End If
            If (Not (ds.Tables("fk_wspolne_stawki_vat")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_stawki_vatDataTable(ds.Tables("fk_wspolne_stawki_vat")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_rejestrow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_rejestrowDataTable(ds.Tables("fk_wspolne_typy_rejestrow")))
            End If
            If (Not (ds.Tables("fk_wspolne_dzienniki")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_dziennikiDataTable(ds.Tables("fk_wspolne_dzienniki")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_dziennikow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_dziennikowDataTable(ds.Tables("fk_wspolne_typy_dziennikow")))
            End If
            If (Not (ds.Tables("fk_wspolne_waluty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_walutyDataTable(ds.Tables("fk_wspolne_waluty")))
            End If
            If (Not (ds.Tables("fk_wspolne_rachunki_bankowe")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_rachunki_bankoweDataTable(ds.Tables("fk_wspolne_rachunki_bankowe")))
            End If
            If (Not (ds.Tables("fk_wspolne_dane_firmy")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_dane_firmyDataTable(ds.Tables("fk_wspolne_dane_firmy")))
            End If
            If (Not (ds.Tables("fk_wspolne_funkcje")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_funkcjeDataTable(ds.Tables("fk_wspolne_funkcje")))
            End If
            If (Not (ds.Tables("fk_wspolne_strony_kodowe")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_strony_kodoweDataTable(ds.Tables("fk_wspolne_strony_kodowe")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_obrotow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_obrotowDataTable(ds.Tables("fk_wspolne_typy_obrotow")))
            End If
            If (Not (ds.Tables("fk_wspolne_sposoby_zaplaty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_sposoby_zaplatyDataTable(ds.Tables("fk_wspolne_sposoby_zaplaty")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_zlego_dlugu")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_zlego_dluguDataTable(ds.Tables("fk_wspolne_typy_zlego_dlugu")))
            End If
            If (Not (ds.Tables("fk_wspolne_kontrola_duplikatow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_kontrola_duplikatowDataTable(ds.Tables("fk_wspolne_kontrola_duplikatow")))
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
    Public ReadOnly Property fk_wspolne_okresy() As fk_wspolne_okresyDataTable
        Get
            Return Me.tablefk_wspolne_okresy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_konta_syntetyczne() As fk_wspolne_konta_syntetyczneDataTable
        Get
            Return Me.tablefk_wspolne_konta_syntetyczne
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_konta() As fk_wspolne_kontaDataTable
        Get
            Return Me.tablefk_wspolne_konta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_okresy_bilansowe() As fk_wspolne_okresy_bilansoweDataTable
        Get
            Return Me.tablefk_wspolne_okresy_bilansowe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_naglowek_wydrukow() As fk_wspolne_naglowek_wydrukowDataTable
        Get
            Return Me.tablefk_wspolne_naglowek_wydrukow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obiekty() As obiektyDataTable
        Get
            Return Me.tableobiekty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_rejestry() As fk_wspolne_rejestryDataTable
        Get
            Return Me.tablefk_wspolne_rejestry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_stawki_vat() As fk_wspolne_stawki_vatDataTable
        Get
            Return Me.tablefk_wspolne_stawki_vat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_typy_rejestrow() As fk_wspolne_typy_rejestrowDataTable
        Get
            Return Me.tablefk_wspolne_typy_rejestrow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_dzienniki() As fk_wspolne_dziennikiDataTable
        Get
            Return Me.tablefk_wspolne_dzienniki
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_typy_dziennikow() As fk_wspolne_typy_dziennikowDataTable
        Get
            Return Me.tablefk_wspolne_typy_dziennikow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_waluty() As fk_wspolne_walutyDataTable
        Get
            Return Me.tablefk_wspolne_waluty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_rachunki_bankowe() As fk_wspolne_rachunki_bankoweDataTable
        Get
            Return Me.tablefk_wspolne_rachunki_bankowe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_dane_firmy() As fk_wspolne_dane_firmyDataTable
        Get
            Return Me.tablefk_wspolne_dane_firmy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_funkcje() As fk_wspolne_funkcjeDataTable
        Get
            Return Me.tablefk_wspolne_funkcje
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_strony_kodowe() As fk_wspolne_strony_kodoweDataTable
        Get
            Return Me.tablefk_wspolne_strony_kodowe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_typy_obrotow() As fk_wspolne_typy_obrotowDataTable
        Get
            Return Me.tablefk_wspolne_typy_obrotow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_sposoby_zaplaty() As fk_wspolne_sposoby_zaplatyDataTable
        Get
            Return Me.tablefk_wspolne_sposoby_zaplaty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_typy_zlego_dlugu() As fk_wspolne_typy_zlego_dluguDataTable
        Get
            Return Me.tablefk_wspolne_typy_zlego_dlugu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wspolne_kontrola_duplikatow() As fk_wspolne_kontrola_duplikatowDataTable
        Get
            Return Me.tablefk_wspolne_kontrola_duplikatow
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
        Dim cln As DataSetWspolne = CType(MyBase.Clone,DataSetWspolne)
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
            If (Not (ds.Tables("fk_wspolne_okresy")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_okresyDataTable(ds.Tables("fk_wspolne_okresy")))
            End If
            If (Not (ds.Tables("fk_wspolne_konta_syntetyczne")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_konta_syntetyczneDataTable(ds.Tables("fk_wspolne_konta_syntetyczne")))
            End If
            If (Not (ds.Tables("fk_wspolne_konta")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_kontaDataTable(ds.Tables("fk_wspolne_konta")))
            End If
            If (Not (ds.Tables("fk_wspolne_okresy_bilansowe")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_okresy_bilansoweDataTable(ds.Tables("fk_wspolne_okresy_bilansowe")))
            End If
            If (Not (ds.Tables("fk_wspolne_naglowek_wydrukow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_naglowek_wydrukowDataTable(ds.Tables("fk_wspolne_naglowek_wydrukow")))
            End If
            If (Not (ds.Tables("obiekty")) Is Nothing) Then
                MyBase.Tables.Add(New obiektyDataTable(ds.Tables("obiekty")))
            End If
            If (Not (ds.Tables("fk_wspolne_rejestry")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_rejestryDataTable(ds.Tables("fk_wspolne_rejestry")))
            End If
            If (Not (ds.Tables("fk_wspolne_stawki_vat")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_stawki_vatDataTable(ds.Tables("fk_wspolne_stawki_vat")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_rejestrow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_rejestrowDataTable(ds.Tables("fk_wspolne_typy_rejestrow")))
            End If
            If (Not (ds.Tables("fk_wspolne_dzienniki")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_dziennikiDataTable(ds.Tables("fk_wspolne_dzienniki")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_dziennikow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_dziennikowDataTable(ds.Tables("fk_wspolne_typy_dziennikow")))
            End If
            If (Not (ds.Tables("fk_wspolne_waluty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_walutyDataTable(ds.Tables("fk_wspolne_waluty")))
            End If
            If (Not (ds.Tables("fk_wspolne_rachunki_bankowe")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_rachunki_bankoweDataTable(ds.Tables("fk_wspolne_rachunki_bankowe")))
            End If
            If (Not (ds.Tables("fk_wspolne_dane_firmy")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_dane_firmyDataTable(ds.Tables("fk_wspolne_dane_firmy")))
            End If
            If (Not (ds.Tables("fk_wspolne_funkcje")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_funkcjeDataTable(ds.Tables("fk_wspolne_funkcje")))
            End If
            If (Not (ds.Tables("fk_wspolne_strony_kodowe")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_strony_kodoweDataTable(ds.Tables("fk_wspolne_strony_kodowe")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_obrotow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_obrotowDataTable(ds.Tables("fk_wspolne_typy_obrotow")))
            End If
            If (Not (ds.Tables("fk_wspolne_sposoby_zaplaty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_sposoby_zaplatyDataTable(ds.Tables("fk_wspolne_sposoby_zaplaty")))
            End If
            If (Not (ds.Tables("fk_wspolne_typy_zlego_dlugu")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_typy_zlego_dluguDataTable(ds.Tables("fk_wspolne_typy_zlego_dlugu")))
            End If
            If (Not (ds.Tables("fk_wspolne_kontrola_duplikatow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wspolne_kontrola_duplikatowDataTable(ds.Tables("fk_wspolne_kontrola_duplikatow")))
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
    
End Class
