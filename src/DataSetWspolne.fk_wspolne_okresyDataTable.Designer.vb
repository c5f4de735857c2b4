Option Strict Off
Option Explicit On

Partial Public Class DataSetWspolne
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablefk_wspolne_okresy = CType(MyBase.Tables("fk_wspolne_okresy"),fk_wspolne_okresyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_okresy) Is Nothing) Then
                Me.tablefk_wspolne_okresy.InitVars
            End If
        End If
        Me.tablefk_wspolne_konta_syntetyczne = CType(MyBase.Tables("fk_wspolne_konta_syntetyczne"),fk_wspolne_konta_syntetyczneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_konta_syntetyczne) Is Nothing) Then
                Me.tablefk_wspolne_konta_syntetyczne.InitVars
            End If
        End If
        Me.tablefk_wspolne_konta = CType(MyBase.Tables("fk_wspolne_konta"),fk_wspolne_kontaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_konta) Is Nothing) Then
                Me.tablefk_wspolne_konta.InitVars
            End If
        End If
        Me.tablefk_wspolne_okresy_bilansowe = CType(MyBase.Tables("fk_wspolne_okresy_bilansowe"),fk_wspolne_okresy_bilansoweDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_okresy_bilansowe) Is Nothing) Then
                Me.tablefk_wspolne_okresy_bilansowe.InitVars
            End If
        End If
        Me.tablefk_wspolne_naglowek_wydrukow = CType(MyBase.Tables("fk_wspolne_naglowek_wydrukow"),fk_wspolne_naglowek_wydrukowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_naglowek_wydrukow) Is Nothing) Then
                Me.tablefk_wspolne_naglowek_wydrukow.InitVars
            End If
        End If
        Me.tableobiekty = CType(MyBase.Tables("obiekty"),obiektyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobiekty) Is Nothing) Then
                Me.tableobiekty.InitVars
            End If
        End If
        Me.tablefk_wspolne_rejestry = CType(MyBase.Tables("fk_wspolne_rejestry"),fk_wspolne_rejestryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_rejestry) Is Nothing) Then
                Me.tablefk_wspolne_rejestry.InitVars
            End If
        End If
        Me.tablefk_wspolne_stawki_vat = CType(MyBase.Tables("fk_wspolne_stawki_vat"),fk_wspolne_stawki_vatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_stawki_vat) Is Nothing) Then
                Me.tablefk_wspolne_stawki_vat.InitVars
            End If
        End If
        Me.tablefk_wspolne_typy_rejestrow = CType(MyBase.Tables("fk_wspolne_typy_rejestrow"),fk_wspolne_typy_rejestrowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_typy_rejestrow) Is Nothing) Then
                Me.tablefk_wspolne_typy_rejestrow.InitVars
            End If
        End If
        Me.tablefk_wspolne_dzienniki = CType(MyBase.Tables("fk_wspolne_dzienniki"),fk_wspolne_dziennikiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_dzienniki) Is Nothing) Then
                Me.tablefk_wspolne_dzienniki.InitVars
            End If
        End If
        Me.tablefk_wspolne_typy_dziennikow = CType(MyBase.Tables("fk_wspolne_typy_dziennikow"),fk_wspolne_typy_dziennikowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_typy_dziennikow) Is Nothing) Then
                Me.tablefk_wspolne_typy_dziennikow.InitVars
            End If
        End If
        Me.tablefk_wspolne_waluty = CType(MyBase.Tables("fk_wspolne_waluty"),fk_wspolne_walutyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_waluty) Is Nothing) Then
                Me.tablefk_wspolne_waluty.InitVars
            End If
        End If
        Me.tablefk_wspolne_rachunki_bankowe = CType(MyBase.Tables("fk_wspolne_rachunki_bankowe"),fk_wspolne_rachunki_bankoweDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_rachunki_bankowe) Is Nothing) Then
                Me.tablefk_wspolne_rachunki_bankowe.InitVars
            End If
        End If
        Me.tablefk_wspolne_dane_firmy = CType(MyBase.Tables("fk_wspolne_dane_firmy"),fk_wspolne_dane_firmyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_dane_firmy) Is Nothing) Then
                Me.tablefk_wspolne_dane_firmy.InitVars
            End If
        End If
        Me.tablefk_wspolne_funkcje = CType(MyBase.Tables("fk_wspolne_funkcje"),fk_wspolne_funkcjeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_funkcje) Is Nothing) Then
                Me.tablefk_wspolne_funkcje.InitVars
            End If
        End If
        Me.tablefk_wspolne_strony_kodowe = CType(MyBase.Tables("fk_wspolne_strony_kodowe"),fk_wspolne_strony_kodoweDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_strony_kodowe) Is Nothing) Then
                Me.tablefk_wspolne_strony_kodowe.InitVars
            End If
        End If
        Me.tablefk_wspolne_typy_obrotow = CType(MyBase.Tables("fk_wspolne_typy_obrotow"),fk_wspolne_typy_obrotowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_typy_obrotow) Is Nothing) Then
                Me.tablefk_wspolne_typy_obrotow.InitVars
            End If
        End If
        Me.tablefk_wspolne_sposoby_zaplaty = CType(MyBase.Tables("fk_wspolne_sposoby_zaplaty"),fk_wspolne_sposoby_zaplatyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_sposoby_zaplaty) Is Nothing) Then
                Me.tablefk_wspolne_sposoby_zaplaty.InitVars
            End If
        End If
        Me.tablefk_wspolne_typy_zlego_dlugu = CType(MyBase.Tables("fk_wspolne_typy_zlego_dlugu"),fk_wspolne_typy_zlego_dluguDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_typy_zlego_dlugu) Is Nothing) Then
                Me.tablefk_wspolne_typy_zlego_dlugu.InitVars
            End If
        End If
        Me.tablefk_wspolne_kontrola_duplikatow = CType(MyBase.Tables("fk_wspolne_kontrola_duplikatow"),fk_wspolne_kontrola_duplikatowDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefk_wspolne_kontrola_duplikatow) Is Nothing) Then
                Me.tablefk_wspolne_kontrola_duplikatow.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetWspolne"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetWspolne.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefk_wspolne_okresy = New fk_wspolne_okresyDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_okresy)
        Me.tablefk_wspolne_konta_syntetyczne = New fk_wspolne_konta_syntetyczneDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_konta_syntetyczne)
        Me.tablefk_wspolne_konta = New fk_wspolne_kontaDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_konta)
        Me.tablefk_wspolne_okresy_bilansowe = New fk_wspolne_okresy_bilansoweDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_okresy_bilansowe)
        Me.tablefk_wspolne_naglowek_wydrukow = New fk_wspolne_naglowek_wydrukowDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_naglowek_wydrukow)
        Me.tableobiekty = New obiektyDataTable()
        MyBase.Tables.Add(Me.tableobiekty)
        Me.tablefk_wspolne_rejestry = New fk_wspolne_rejestryDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_rejestry)
        Me.tablefk_wspolne_stawki_vat = New fk_wspolne_stawki_vatDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_stawki_vat)
        Me.tablefk_wspolne_typy_rejestrow = New fk_wspolne_typy_rejestrowDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_typy_rejestrow)
        Me.tablefk_wspolne_dzienniki = New fk_wspolne_dziennikiDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_dzienniki)
        Me.tablefk_wspolne_typy_dziennikow = New fk_wspolne_typy_dziennikowDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_typy_dziennikow)
        Me.tablefk_wspolne_waluty = New fk_wspolne_walutyDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_waluty)
        Me.tablefk_wspolne_rachunki_bankowe = New fk_wspolne_rachunki_bankoweDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_rachunki_bankowe)
        Me.tablefk_wspolne_dane_firmy = New fk_wspolne_dane_firmyDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_dane_firmy)
        Me.tablefk_wspolne_funkcje = New fk_wspolne_funkcjeDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_funkcje)
        Me.tablefk_wspolne_strony_kodowe = New fk_wspolne_strony_kodoweDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_strony_kodowe)
        Me.tablefk_wspolne_typy_obrotow = New fk_wspolne_typy_obrotowDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_typy_obrotow)
        Me.tablefk_wspolne_sposoby_zaplaty = New fk_wspolne_sposoby_zaplatyDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_sposoby_zaplaty)
        Me.tablefk_wspolne_typy_zlego_dlugu = New fk_wspolne_typy_zlego_dluguDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_typy_zlego_dlugu)
        Me.tablefk_wspolne_kontrola_duplikatow = New fk_wspolne_kontrola_duplikatowDataTable()
        MyBase.Tables.Add(Me.tablefk_wspolne_kontrola_duplikatow)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_okresy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_konta_syntetyczne() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_konta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_okresy_bilansowe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_naglowek_wydrukow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeobiekty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_rejestry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_stawki_vat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_typy_rejestrow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_dzienniki() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_typy_dziennikow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_waluty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_rachunki_bankowe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_dane_firmy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_funkcje() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_strony_kodowe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_typy_obrotow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_sposoby_zaplaty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_typy_zlego_dlugu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefk_wspolne_kontrola_duplikatow() As Boolean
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
        Dim ds As DataSetWspolne = New DataSetWspolne()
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
    Partial Public Class fk_wspolne_okresyDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wspolne_okresyRow)
        
        Private columnid_okres As Global.System.Data.DataColumn
        
        Private columnid_okres_bilansowy As Global.System.Data.DataColumn
        
        Private columnnazwa_okresu As Global.System.Data.DataColumn
        
        Private columnrok As Global.System.Data.DataColumn
        
        Private columnmiesiac As Global.System.Data.DataColumn
        
        Private columnzamkniety As Global.System.Data.DataColumn
        
        Private columnnumer_okresu As Global.System.Data.DataColumn
        
        Private columnv_nazwa_okresu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_wspolne_okresy"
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
        Public ReadOnly Property id_okresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_okres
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
        Public ReadOnly Property nazwa_okresuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_okresu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property miesiacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiesiac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property zamknietyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzamkniety
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numer_okresuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumer_okresu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property v_nazwa_okresuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnv_nazwa_okresu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_wspolne_okresyRow
            Get
                Return CType(Me.Rows(index),fk_wspolne_okresyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wspolne_okresyRowChanging As fk_wspolne_okresyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wspolne_okresyRowChanged As fk_wspolne_okresyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wspolne_okresyRowDeleting As fk_wspolne_okresyRowChangeEventHandler
        
    End Class
    
End Class
