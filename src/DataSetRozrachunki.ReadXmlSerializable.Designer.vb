Partial Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
        Me.tablefk_rozrachunki_wykaz_kont_z_obrotami = CType(MyBase.Tables("fk_rozrachunki_wykaz_kont_z_obrotami"),fk_rozrachunki_wykaz_kont_z_obrotamiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_kont_z_obrotami) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia = CType(MyBase.Tables("fk_rozrachunki_wykaz_transakcji_do_rozliczenia"),fk_rozrachunki_wykaz_transakcji_do_rozliczeniaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.InitVars
            End If
        End If
        Me.tablefk_wydruk_transakcji_nierozliczonych = CType(MyBase.Tables("fk_wydruk_transakcji_nierozliczonych"),fk_wydruk_transakcji_nierozliczonychDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_transakcji_nierozliczonych) Is Nothing) Then
                Me.tablefk_wydruk_transakcji_nierozliczonych.InitVars
            End If
        End If
        Me.tablefk_wydruk_potwierdzenia_salda = CType(MyBase.Tables("fk_wydruk_potwierdzenia_salda"),fk_wydruk_potwierdzenia_saldaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_potwierdzenia_salda) Is Nothing) Then
                Me.tablefk_wydruk_potwierdzenia_salda.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi = CType(MyBase.Tables("fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi"),fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych = CType(MyBase.Tables("fk_rozrachunki_wykaz_transakcji_rozliczonych"),fk_rozrachunki_wykaz_transakcji_rozliczonychDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.InitVars
            End If
        End If
        Me.tablefk_wydruk_wezwania_do_zaplaty = CType(MyBase.Tables("fk_wydruk_wezwania_do_zaplaty"),fk_wydruk_wezwania_do_zaplatyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_wezwania_do_zaplaty) Is Nothing) Then
                Me.tablefk_wydruk_wezwania_do_zaplaty.InitVars
            End If
        End If
        Me.tablerachunki_bankowe = CType(MyBase.Tables("rachunki_bankowe"),rachunki_bankoweDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerachunki_bankowe) Is Nothing) Then
                Me.tablerachunki_bankowe.InitVars
            End If
        End If
        Me.tableprzelewy = CType(MyBase.Tables("przelewy"),przelewyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprzelewy) Is Nothing) Then
                Me.tableprzelewy.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow = CType(MyBase.Tables("fk_rozrachunki_wykaz_transakcji_do_przelewow"),fk_rozrachunki_wykaz_transakcji_do_przelewowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_eksportuj_przelewy = CType(MyBase.Tables("fk_rozrachunki_eksportuj_przelewy"),fk_rozrachunki_eksportuj_przelewyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_eksportuj_przelewy) Is Nothing) Then
                Me.tablefk_rozrachunki_eksportuj_przelewy.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_wykaz_procedur_przelewow = CType(MyBase.Tables("fk_rozrachunki_wykaz_procedur_przelewow"),fk_rozrachunki_wykaz_procedur_przelewowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_procedur_przelewow) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_procedur_przelewow.InitVars
            End If
        End If
        Me.tableoprocentowanie = CType(MyBase.Tables("oprocentowanie"),oprocentowanieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoprocentowanie) Is Nothing) Then
                Me.tableoprocentowanie.InitVars
            End If
        End If
        Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych = CType(MyBase.Tables("fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych"),fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych) Is Nothing) Then
                Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.InitVars
            End If
        End If
        Me.tablefk_wydruk_transakcji_rozliczonych = CType(MyBase.Tables("fk_wydruk_transakcji_rozliczonych"),fk_wydruk_transakcji_rozliczonychDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_transakcji_rozliczonych) Is Nothing) Then
                Me.tablefk_wydruk_transakcji_rozliczonych.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda = CType(MyBase.Tables("fk_rozrachunki_odcinki_potwierdzenia_salda"),fk_rozrachunki_odcinki_potwierdzenia_saldaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda) Is Nothing) Then
                Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_wykaz_procedur_wyciagow = CType(MyBase.Tables("fk_rozrachunki_wykaz_procedur_wyciagow"),fk_rozrachunki_wykaz_procedur_wyciagowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_procedur_wyciagow) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_procedur_wyciagow.InitVars
            End If
        End If
        Me.tablefk_wydruk_potwierdzenia_salda_zerowego = CType(MyBase.Tables("fk_wydruk_potwierdzenia_salda_zerowego"),fk_wydruk_potwierdzenia_salda_zerowegoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_potwierdzenia_salda_zerowego) Is Nothing) Then
                Me.tablefk_wydruk_potwierdzenia_salda_zerowego.InitVars
            End If
        End If
        Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty = CType(MyBase.Tables("fk_rozrachunki_wykaz_transakcji_do_zaplaty"),fk_rozrachunki_wykaz_transakcji_do_zaplatyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty) Is Nothing) Then
                Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.InitVars
            End If
        End If
        Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan = CType(MyBase.Tables("fk_wydruk_struktury_naleznosci_i_zobowiazan"),fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan) Is Nothing) Then
                Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.InitVars
            End If
        End If
        Me.tablefk_wydruk_transakcji_zlych_dlugow = CType(MyBase.Tables("fk_wydruk_transakcji_zlych_dlugow"),fk_wydruk_transakcji_zlych_dlugowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wydruk_transakcji_zlych_dlugow) Is Nothing) Then
                Me.tablefk_wydruk_transakcji_zlych_dlugow.InitVars
            End If
        End If
        Me.tablefk_wykaz_przelewow = CType(MyBase.Tables("fk_wykaz_przelewow"),fk_wykaz_przelewowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wykaz_przelewow) Is Nothing) Then
                Me.tablefk_wykaz_przelewow.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetRozrachunki"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetRozrachunki.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefk_rozrachunki_wykaz_kont_z_obrotami = New fk_rozrachunki_wykaz_kont_z_obrotamiDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami)
        Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia = New fk_rozrachunki_wykaz_transakcji_do_rozliczeniaDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia)
        Me.tablefk_wydruk_transakcji_nierozliczonych = New fk_wydruk_transakcji_nierozliczonychDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_transakcji_nierozliczonych)
        Me.tablefk_wydruk_potwierdzenia_salda = New fk_wydruk_potwierdzenia_saldaDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_potwierdzenia_salda)
        Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi = New fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi)
        Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych = New fk_rozrachunki_wykaz_transakcji_rozliczonychDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych)
        Me.tablefk_wydruk_wezwania_do_zaplaty = New fk_wydruk_wezwania_do_zaplatyDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_wezwania_do_zaplaty)
        Me.tablerachunki_bankowe = New rachunki_bankoweDataTable()
        MyBase.Tables.Add(Me.tablerachunki_bankowe)
        Me.tableprzelewy = New przelewyDataTable()
        MyBase.Tables.Add(Me.tableprzelewy)
        Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow = New fk_rozrachunki_wykaz_transakcji_do_przelewowDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow)
        Me.tablefk_rozrachunki_eksportuj_przelewy = New fk_rozrachunki_eksportuj_przelewyDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_eksportuj_przelewy)
        Me.tablefk_rozrachunki_wykaz_procedur_przelewow = New fk_rozrachunki_wykaz_procedur_przelewowDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_procedur_przelewow)
        Me.tableoprocentowanie = New oprocentowanieDataTable()
        MyBase.Tables.Add(Me.tableoprocentowanie)
        Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych = New fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych)
        Me.tablefk_wydruk_transakcji_rozliczonych = New fk_wydruk_transakcji_rozliczonychDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_transakcji_rozliczonych)
        Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda = New fk_rozrachunki_odcinki_potwierdzenia_saldaDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda)
        Me.tablefk_rozrachunki_wykaz_procedur_wyciagow = New fk_rozrachunki_wykaz_procedur_wyciagowDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_procedur_wyciagow)
        Me.tablefk_wydruk_potwierdzenia_salda_zerowego = New fk_wydruk_potwierdzenia_salda_zerowegoDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_potwierdzenia_salda_zerowego)
        Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty = New fk_rozrachunki_wykaz_transakcji_do_zaplatyDataTable()
        MyBase.Tables.Add(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty)
        Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan = New fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan)
        Me.tablefk_wydruk_transakcji_zlych_dlugow = New fk_wydruk_transakcji_zlych_dlugowDataTable()
        MyBase.Tables.Add(Me.tablefk_wydruk_transakcji_zlych_dlugow)
        Me.tablefk_wykaz_przelewow = New fk_wykaz_przelewowDataTable()
        MyBase.Tables.Add(Me.tablefk_wykaz_przelewow)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_kont_z_obrotami() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_transakcji_do_rozliczenia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_transakcji_nierozliczonych() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_potwierdzenia_salda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_transakcji_rozliczonych() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_wezwania_do_zaplaty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerachunki_bankowe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeprzelewy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_transakcji_do_przelewow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_eksportuj_przelewy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_procedur_przelewow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeoprocentowanie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_transakcji_rozliczonych() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_odcinki_potwierdzenia_salda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_procedur_wyciagow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_potwierdzenia_salda_zerowego() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_rozrachunki_wykaz_transakcji_do_zaplaty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_struktury_naleznosci_i_zobowiazan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wydruk_transakcji_zlych_dlugow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wykaz_przelewow() As Boolean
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
