Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetRozrachunki"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Private tablefk_rozrachunki_wykaz_kont_z_obrotami As fk_rozrachunki_wykaz_kont_z_obrotamiDataTable
    
    Private tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia As fk_rozrachunki_wykaz_transakcji_do_rozliczeniaDataTable
    
    Private tablefk_wydruk_transakcji_nierozliczonych As fk_wydruk_transakcji_nierozliczonychDataTable
    
    Private tablefk_wydruk_potwierdzenia_salda As fk_wydruk_potwierdzenia_saldaDataTable
    
    Private tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi As fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiDataTable
    
    Private tablefk_rozrachunki_wykaz_transakcji_rozliczonych As fk_rozrachunki_wykaz_transakcji_rozliczonychDataTable
    
    Private tablefk_wydruk_wezwania_do_zaplaty As fk_wydruk_wezwania_do_zaplatyDataTable
    
    Private tablerachunki_bankowe As rachunki_bankoweDataTable
    
    Private tableprzelewy As przelewyDataTable
    
    Private tablefk_rozrachunki_wykaz_transakcji_do_przelewow As fk_rozrachunki_wykaz_transakcji_do_przelewowDataTable
    
    Private tablefk_rozrachunki_eksportuj_przelewy As fk_rozrachunki_eksportuj_przelewyDataTable
    
    Private tablefk_rozrachunki_wykaz_procedur_przelewow As fk_rozrachunki_wykaz_procedur_przelewowDataTable
    
    Private tableoprocentowanie As oprocentowanieDataTable
    
    Private tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych As fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychDataTable
    
    Private tablefk_wydruk_transakcji_rozliczonych As fk_wydruk_transakcji_rozliczonychDataTable
    
    Private tablefk_rozrachunki_odcinki_potwierdzenia_salda As fk_rozrachunki_odcinki_potwierdzenia_saldaDataTable
    
    Private tablefk_rozrachunki_wykaz_procedur_wyciagow As fk_rozrachunki_wykaz_procedur_wyciagowDataTable
    
    Private tablefk_wydruk_potwierdzenia_salda_zerowego As fk_wydruk_potwierdzenia_salda_zerowegoDataTable
    
    Private tablefk_rozrachunki_wykaz_transakcji_do_zaplaty As fk_rozrachunki_wykaz_transakcji_do_zaplatyDataTable
    
    Private tablefk_wydruk_struktury_naleznosci_i_zobowiazan As fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable
    
    Private tablefk_wydruk_transakcji_zlych_dlugow As fk_wydruk_transakcji_zlych_dlugowDataTable
    
    Private tablefk_wykaz_przelewow As fk_wykaz_przelewowDataTable
    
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
            If (Not (ds.Tables("fk_rozrachunki_wykaz_kont_z_obrotami")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_kont_z_obrotamiDataTable(ds.Tables("fk_rozrachunki_wykaz_kont_z_obrotami")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_wykaz_transakcji_do_rozliczenia")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_transakcji_do_rozliczeniaDataTable(ds.Tables("fk_rozrachunki_wykaz_transakcji_do_rozliczenia")))
            End If
            If (Not (ds.Tables("fk_wydruk_transakcji_nierozliczonych")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_transakcji_nierozliczonychDataTable(ds.Tables("fk_wydruk_transakcji_nierozliczonych")))
            End If
            If (Not (ds.Tables("fk_wydruk_potwierdzenia_salda")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_potwierdzenia_saldaDataTable(ds.Tables("fk_wydruk_potwierdzenia_salda")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiDataTable(ds.Tables("fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_wykaz_transakcji_rozliczonych")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_transakcji_rozliczonychDataTable(ds.Tables("fk_rozrachunki_wykaz_transakcji_rozliczonych")))
            End If
            If (Not (ds.Tables("fk_wydruk_wezwania_do_zaplaty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_wezwania_do_zaplatyDataTable(ds.Tables("fk_wydruk_wezwania_do_zaplaty")))
            End If
            If (Not (ds.Tables("rachunki_bankowe")) Is Nothing) Then
                MyBase.Tables.Add(New rachunki_bankoweDataTable(ds.Tables("rachunki_bankowe")))
            End If
            If (Not (ds.Tables("przelewy")) Is Nothing) Then
                MyBase.Tables.Add(New przelewyDataTable(ds.Tables("przelewy")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_wykaz_transakcji_do_przelewow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_transakcji_do_przelewowDataTable(ds.Tables("fk_rozrachunki_wykaz_transakcji_do_przelewow")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_eksportuj_przelewy")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_eksportuj_przelewyDataTable(ds.Tables("fk_rozrachunki_eksportuj_przelewy")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_wykaz_procedur_przelewow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_procedur_przelewowDataTable(ds.Tables("fk_rozrachunki_wykaz_procedur_przelewow")))
            End If
            If (Not (ds.Tables("oprocentowanie")) Is Nothing) Then
                MyBase.Tables.Add(New oprocentowanieDataTable(ds.Tables("oprocentowanie")))
            End If
            If (Not (ds.Tables("fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychDataTable(ds.Tables("fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych")))
            End If
            If (Not (ds.Tables("fk_wydruk_transakcji_rozliczonych")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_transakcji_rozliczonychDataTable(ds.Tables("fk_wydruk_transakcji_rozliczonych")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_odcinki_potwierdzenia_salda")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_odcinki_potwierdzenia_saldaDataTable(ds.Tables("fk_rozrachunki_odcinki_potwierdzenia_salda")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_wykaz_procedur_wyciagow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_procedur_wyciagowDataTable(ds.Tables("fk_rozrachunki_wykaz_procedur_wyciagow")))
            End If
            If (Not (ds.Tables("fk_wydruk_potwierdzenia_salda_zerowego")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_potwierdzenia_salda_zerowegoDataTable(ds.Tables("fk_wydruk_potwierdzenia_salda_zerowego")))
            End If
            If (Not (ds.Tables("fk_rozrachunki_wykaz_transakcji_do_zaplaty")) Is Nothing) Then
                MyBase.Tables.Add(New fk_rozrachunki_wykaz_transakcji_do_zaplatyDataTable(ds.Tables("fk_rozrachunki_wykaz_transakcji_do_zaplaty")))
            End If
            If (Not (ds.Tables("fk_wydruk_struktury_naleznosci_i_zobowiazan")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable(ds.Tables("fk_wydruk_struktury_naleznosci_i_zobowiazan")))
            End If
            If (Not (ds.Tables("fk_wydruk_transakcji_zlych_dlugow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wydruk_transakcji_zlych_dlugowDataTable(ds.Tables("fk_wydruk_transakcji_zlych_dlugow")))
            End If
            If (Not (ds.Tables("fk_wykaz_przelewow")) Is Nothing) Then
                MyBase.Tables.Add(New fk_wykaz_przelewowDataTable(ds.Tables("fk_wykaz_przelewow")))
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
    Public ReadOnly Property fk_rozrachunki_wykaz_kont_z_obrotami() As fk_rozrachunki_wykaz_kont_z_obrotamiDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_kont_z_obrotami
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_wykaz_transakcji_do_rozliczenia() As fk_rozrachunki_wykaz_transakcji_do_rozliczeniaDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_transakcji_nierozliczonych() As fk_wydruk_transakcji_nierozliczonychDataTable
        Get
            Return Me.tablefk_wydruk_transakcji_nierozliczonych
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_potwierdzenia_salda() As fk_wydruk_potwierdzenia_saldaDataTable
        Get
            Return Me.tablefk_wydruk_potwierdzenia_salda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi() As fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_wykaz_transakcji_rozliczonych() As fk_rozrachunki_wykaz_transakcji_rozliczonychDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_wezwania_do_zaplaty() As fk_wydruk_wezwania_do_zaplatyDataTable
        Get
            Return Me.tablefk_wydruk_wezwania_do_zaplaty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rachunki_bankowe() As rachunki_bankoweDataTable
        Get
            Return Me.tablerachunki_bankowe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property przelewy() As przelewyDataTable
        Get
            Return Me.tableprzelewy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_wykaz_transakcji_do_przelewow() As fk_rozrachunki_wykaz_transakcji_do_przelewowDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_eksportuj_przelewy() As fk_rozrachunki_eksportuj_przelewyDataTable
        Get
            Return Me.tablefk_rozrachunki_eksportuj_przelewy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_wykaz_procedur_przelewow() As fk_rozrachunki_wykaz_procedur_przelewowDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_procedur_przelewow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property oprocentowanie() As oprocentowanieDataTable
        Get
            Return Me.tableoprocentowanie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych() As fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychDataTable
        Get
            Return Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_transakcji_rozliczonych() As fk_wydruk_transakcji_rozliczonychDataTable
        Get
            Return Me.tablefk_wydruk_transakcji_rozliczonych
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_odcinki_potwierdzenia_salda() As fk_rozrachunki_odcinki_potwierdzenia_saldaDataTable
        Get
            Return Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_wykaz_procedur_wyciagow() As fk_rozrachunki_wykaz_procedur_wyciagowDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_procedur_wyciagow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_potwierdzenia_salda_zerowego() As fk_wydruk_potwierdzenia_salda_zerowegoDataTable
        Get
            Return Me.tablefk_wydruk_potwierdzenia_salda_zerowego
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_rozrachunki_wykaz_transakcji_do_zaplaty() As fk_rozrachunki_wykaz_transakcji_do_zaplatyDataTable
        Get
            Return Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_struktury_naleznosci_i_zobowiazan() As fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable
        Get
            Return Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wydruk_transakcji_zlych_dlugow() As fk_wydruk_transakcji_zlych_dlugowDataTable
        Get
            Return Me.tablefk_wydruk_transakcji_zlych_dlugow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fk_wykaz_przelewow() As fk_wykaz_przelewowDataTable
        Get
            Return Me.tablefk_wykaz_przelewow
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
        Dim cln As DataSetRozrachunki = CType(MyBase.Clone,DataSetRozrachunki)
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
