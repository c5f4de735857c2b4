Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As New Global.System.IO.MemoryStream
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
        Me.tablefk_sprawozdania_rzsk = CType(MyBase.Tables("fk_sprawozdania_rzsk"), fk_sprawozdania_rzskDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_rzsk) Is Nothing) Then
                Me.tablefk_sprawozdania_rzsk.InitVars()
            End If
        End If
        Me.tablesprawozdania = CType(MyBase.Tables("sprawozdania"), sprawozdaniaDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesprawozdania) Is Nothing) Then
                Me.tablesprawozdania.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_symbole = CType(MyBase.Tables("fk_sprawozdania_symbole"), fk_sprawozdania_symboleDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_symbole) Is Nothing) Then
                Me.tablefk_sprawozdania_symbole.InitVars()
            End If
        End If
        Me.tablefk_znak = CType(MyBase.Tables("fk_znak"), fk_znakDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_znak) Is Nothing) Then
                Me.tablefk_znak.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_rzsp = CType(MyBase.Tables("fk_sprawozdania_rzsp"), fk_sprawozdania_rzspDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_rzsp) Is Nothing) Then
                Me.tablefk_sprawozdania_rzsp.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_bilans = CType(MyBase.Tables("fk_sprawozdania_bilans"), fk_sprawozdania_bilansDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_bilans) Is Nothing) Then
                Me.tablefk_sprawozdania_bilans.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_vat7_2009 = CType(MyBase.Tables("fk_sprawozdania_funkcja_vat7_2009"), fk_sprawozdania_funkcja_vat7_2009DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_vat7_2009) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_vat7_2009.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_pit5_2009 = CType(MyBase.Tables("fk_sprawozdania_funkcja_pit5_2009"), fk_sprawozdania_funkcja_pit5_2009DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_pit5_2009) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_pit5_2009.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_pit5l_2009 = CType(MyBase.Tables("fk_sprawozdania_funkcja_pit5l_2009"), fk_sprawozdania_funkcja_pit5l_2009DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_pit5l_2009) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_pit5l_2009.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2 = CType(MyBase.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2"), fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci = CType(MyBase.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci"), fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy = CType(MyBase.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy"), fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki = CType(MyBase.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki"), fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_vat7_2010 = CType(MyBase.Tables("fk_sprawozdania_funkcja_vat7_2010"), fk_sprawozdania_funkcja_vat7_2010DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_vat7_2010) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_vat7_2010.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo = CType(MyBase.Tables("fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo"), fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_vat7_2011 = CType(MyBase.Tables("fk_sprawozdania_funkcja_vat7_2011"), fk_sprawozdania_funkcja_vat7_2011DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_vat7_2011) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_vat7_2011.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_vat7_2013 = CType(MyBase.Tables("fk_sprawozdania_funkcja_vat7_2013"), fk_sprawozdania_funkcja_vat7_2013DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_vat7_2013) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_vat7_2013.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1 = CType(MyBase.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1"), fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki = CType(MyBase.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki"), fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki = CType(MyBase.Tables("fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki"), fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki.InitVars()
            End If
        End If
        Me.tablefk_sprawozdania_funkcja_vat7_2013_2 = CType(MyBase.Tables("fk_sprawozdania_funkcja_vat7_2013_2"), fk_sprawozdania_funkcja_vat7_2013_2DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefk_sprawozdania_funkcja_vat7_2013_2) Is Nothing) Then
                Me.tablefk_sprawozdania_funkcja_vat7_2013_2.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "DataSetSprawozdania"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetSprawozdania.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefk_sprawozdania_rzsk = New fk_sprawozdania_rzskDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_rzsk)
        Me.tablesprawozdania = New sprawozdaniaDataTable()
        MyBase.Tables.Add(Me.tablesprawozdania)
        Me.tablefk_sprawozdania_symbole = New fk_sprawozdania_symboleDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_symbole)
        Me.tablefk_znak = New fk_znakDataTable()
        MyBase.Tables.Add(Me.tablefk_znak)
        Me.tablefk_sprawozdania_rzsp = New fk_sprawozdania_rzspDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_rzsp)
        Me.tablefk_sprawozdania_bilans = New fk_sprawozdania_bilansDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_bilans)
        Me.tablefk_sprawozdania_funkcja_vat7_2009 = New fk_sprawozdania_funkcja_vat7_2009DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_vat7_2009)
        Me.tablefk_sprawozdania_funkcja_pit5_2009 = New fk_sprawozdania_funkcja_pit5_2009DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_pit5_2009)
        Me.tablefk_sprawozdania_funkcja_pit5l_2009 = New fk_sprawozdania_funkcja_pit5l_2009DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_pit5l_2009)
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2 = New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2)
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci = New fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci)
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy = New fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy)
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki = New fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki)
        Me.tablefk_sprawozdania_funkcja_vat7_2010 = New fk_sprawozdania_funkcja_vat7_2010DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_vat7_2010)
        Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo = New fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo)
        Me.tablefk_sprawozdania_funkcja_vat7_2011 = New fk_sprawozdania_funkcja_vat7_2011DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_vat7_2011)
        Me.tablefk_sprawozdania_funkcja_vat7_2013 = New fk_sprawozdania_funkcja_vat7_2013DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_vat7_2013)
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1 = New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1)
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki = New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki)
        Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki = New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiDataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki)
        Me.tablefk_sprawozdania_funkcja_vat7_2013_2 = New fk_sprawozdania_funkcja_vat7_2013_2DataTable()
        MyBase.Tables.Add(Me.tablefk_sprawozdania_funkcja_vat7_2013_2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_rzsk() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializesprawozdania() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_symbole() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_znak() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_rzsp() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_bilans() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_vat7_2009() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_pit5_2009() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_pit5l_2009() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_wyniki_dzialalnosci() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_vat7_2010() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_vat7_2011() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_vat7_2013() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializefk_sprawozdania_funkcja_vat7_2013_2() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

End Class
