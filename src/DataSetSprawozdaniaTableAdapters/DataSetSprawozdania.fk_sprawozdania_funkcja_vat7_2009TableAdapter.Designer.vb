Namespace DataSetSprawozdaniaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_sprawozdania_funkcja_vat7_2009TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_vat7_2009"
            tableMapping.ColumnMappings.Add("miesiac", "miesiac")
            tableMapping.ColumnMappings.Add("rok", "rok")
            tableMapping.ColumnMappings.Add("p20", "p20")
            tableMapping.ColumnMappings.Add("p21", "p21")
            tableMapping.ColumnMappings.Add("p22", "p22")
            tableMapping.ColumnMappings.Add("p23", "p23")
            tableMapping.ColumnMappings.Add("p24", "p24")
            tableMapping.ColumnMappings.Add("p25", "p25")
            tableMapping.ColumnMappings.Add("p26", "p26")
            tableMapping.ColumnMappings.Add("p27", "p27")
            tableMapping.ColumnMappings.Add("p28", "p28")
            tableMapping.ColumnMappings.Add("p29", "p29")
            tableMapping.ColumnMappings.Add("p30", "p30")
            tableMapping.ColumnMappings.Add("p31", "p31")
            tableMapping.ColumnMappings.Add("p32", "p32")
            tableMapping.ColumnMappings.Add("p33", "p33")
            tableMapping.ColumnMappings.Add("p34", "p34")
            tableMapping.ColumnMappings.Add("p35", "p35")
            tableMapping.ColumnMappings.Add("p36", "p36")
            tableMapping.ColumnMappings.Add("p37", "p37")
            tableMapping.ColumnMappings.Add("p38", "p38")
            tableMapping.ColumnMappings.Add("p39", "p39")
            tableMapping.ColumnMappings.Add("p40", "p40")
            tableMapping.ColumnMappings.Add("p41", "p41")
            tableMapping.ColumnMappings.Add("p44", "p44")
            tableMapping.ColumnMappings.Add("p45", "p45")
            tableMapping.ColumnMappings.Add("p46", "p46")
            tableMapping.ColumnMappings.Add("p47", "p47")
            tableMapping.ColumnMappings.Add("p48", "p48")
            tableMapping.ColumnMappings.Add("p49", "p49")
            tableMapping.ColumnMappings.Add("p50", "p50")
            tableMapping.ColumnMappings.Add("p51", "p51")
            tableMapping.ColumnMappings.Add("p53_temp", "p53_temp")
            tableMapping.ColumnMappings.Add("p54_temp", "p54_temp")
            tableMapping.ColumnMappings.Add("p56", "p56")
            tableMapping.ColumnMappings.Add("cel_zlozenie", "cel_zlozenie")
            tableMapping.ColumnMappings.Add("cel_korekta", "cel_korekta")
            tableMapping.ColumnMappings.Add("rodzaj_prawny", "rodzaj_prawny")
            tableMapping.ColumnMappings.Add("rodzaj_fizyczny", "rodzaj_fizyczny")
            tableMapping.ColumnMappings.Add("imie_tekst", "imie_tekst")
            tableMapping.ColumnMappings.Add("nazwisko_tekst", "nazwisko_tekst")
            tableMapping.ColumnMappings.Add("telefon_tekst", "telefon_tekst")
            tableMapping.ColumnMappings.Add("p42", "p42")
            tableMapping.ColumnMappings.Add("p43", "p43")
            tableMapping.ColumnMappings.Add("p52", "p52")
            tableMapping.ColumnMappings.Add("p53", "p53")
            tableMapping.ColumnMappings.Add("p54", "p54")
            tableMapping.ColumnMappings.Add("p55", "p55")
            tableMapping.ColumnMappings.Add("p57", "p57")
            tableMapping.ColumnMappings.Add("p58", "p58")
            tableMapping.ColumnMappings.Add("p59", "p59")
            tableMapping.ColumnMappings.Add("p60", "p60")
            tableMapping.ColumnMappings.Add("p61", "p61")
            tableMapping.ColumnMappings.Add("p62", "p62")
            tableMapping.ColumnMappings.Add("data_wypełnienia", "data_wypełnienia")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.VelveZo.My.MySettings.Default.sigmapiw_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT miesiac, rok, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, p"& _ 
                "32, p33, p34, p35, p36, p37, p38, p39, p40, p41, p44, p45, p46, p47, p48, p49, p5"& _ 
                "0, p51, p53_temp, p54_temp, p56, cel_zlozenie, cel_korekta, rodzaj_prawny, rodzaj"& _ 
                "_fizyczny, imie_tekst, nazwisko_tekst, telefon_tekst, p42, p43, p52, p53, p54, p5"& _ 
                "5, p57, p58, p59, p60, p61, p62, data_wypełnienia FROM dbo.fk_sprawozdania_funkcj"& _ 
                "a_vat7_2009(@id_okres_bilansowy, @id_okres)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2009DataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2009DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2009DataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2009DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            For i = 0 To (Me.CommandCollection.Length - 1)
                Me.CommandCollection(i).CommandTimeout = par_Connectiontimeout
            Next
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_sprawozdania_funkcja_pit5_2009TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_pit5_2009"
            tableMapping.ColumnMappings.Add("miesiac", "miesiac")
            tableMapping.ColumnMappings.Add("rok", "rok")
            tableMapping.ColumnMappings.Add("nazwisko", "nazwisko")
            tableMapping.ColumnMappings.Add("imie", "imie")
            tableMapping.ColumnMappings.Add("data_urodzenia", "data_urodzenia")
            tableMapping.ColumnMappings.Add("p19", "p19")
            tableMapping.ColumnMappings.Add("p20", "p20")
            tableMapping.ColumnMappings.Add("p23", "p23")
            tableMapping.ColumnMappings.Add("p24", "p24")
            tableMapping.ColumnMappings.Add("p31", "p31")
            tableMapping.ColumnMappings.Add("p32", "p32")
            tableMapping.ColumnMappings.Add("p34", "p34")
            tableMapping.ColumnMappings.Add("p35", "p35")
            tableMapping.ColumnMappings.Add("p36", "p36")
            tableMapping.ColumnMappings.Add("p37", "p37")
            tableMapping.ColumnMappings.Add("p38", "p38")
            tableMapping.ColumnMappings.Add("p39", "p39")
            tableMapping.ColumnMappings.Add("p40", "p40")
            tableMapping.ColumnMappings.Add("p41", "p41")
            tableMapping.ColumnMappings.Add("p43", "p43")
            tableMapping.ColumnMappings.Add("p46", "p46")
            tableMapping.ColumnMappings.Add("p47", "p47")
            tableMapping.ColumnMappings.Add("p48", "p48")
            tableMapping.ColumnMappings.Add("p49", "p49")
            tableMapping.ColumnMappings.Add("p50", "p50")
            tableMapping.ColumnMappings.Add("p52", "p52")
            tableMapping.ColumnMappings.Add("p55", "p55")
            tableMapping.ColumnMappings.Add("p56", "p56")
            tableMapping.ColumnMappings.Add("p57", "p57")
            tableMapping.ColumnMappings.Add("p58", "p58")
            tableMapping.ColumnMappings.Add("p59", "p59")
            tableMapping.ColumnMappings.Add("p61", "p61")
            tableMapping.ColumnMappings.Add("p63", "p63")
            tableMapping.ColumnMappings.Add("k1_nip", "k1_nip")
            tableMapping.ColumnMappings.Add("k1_regon", "k1_regon")
            tableMapping.ColumnMappings.Add("k1_nazwa", "k1_nazwa")
            tableMapping.ColumnMappings.Add("k1_miejsce", "k1_miejsce")
            tableMapping.ColumnMappings.Add("k1_udzial", "k1_udzial")
            tableMapping.ColumnMappings.Add("k1_przychod", "k1_przychod")
            tableMapping.ColumnMappings.Add("k1_koszty", "k1_koszty")
            tableMapping.ColumnMappings.Add("k2_nip", "k2_nip")
            tableMapping.ColumnMappings.Add("k2_regon", "k2_regon")
            tableMapping.ColumnMappings.Add("k2_nazwa", "k2_nazwa")
            tableMapping.ColumnMappings.Add("k2_miejsce", "k2_miejsce")
            tableMapping.ColumnMappings.Add("k2_udzial", "k2_udzial")
            tableMapping.ColumnMappings.Add("k2_przychod", "k2_przychod")
            tableMapping.ColumnMappings.Add("k2_koszty", "k2_koszty")
            tableMapping.ColumnMappings.Add("k3_nip", "k3_nip")
            tableMapping.ColumnMappings.Add("k3_regon", "k3_regon")
            tableMapping.ColumnMappings.Add("k3_nazwa", "k3_nazwa")
            tableMapping.ColumnMappings.Add("k3_miejsce", "k3_miejsce")
            tableMapping.ColumnMappings.Add("k3_udzial", "k3_udzial")
            tableMapping.ColumnMappings.Add("k3_przychod", "k3_przychod")
            tableMapping.ColumnMappings.Add("k3_koszty", "k3_koszty")
            tableMapping.ColumnMappings.Add("k4_nip", "k4_nip")
            tableMapping.ColumnMappings.Add("k4_regon", "k4_regon")
            tableMapping.ColumnMappings.Add("k4_nazwa", "k4_nazwa")
            tableMapping.ColumnMappings.Add("k4_miejsce", "k4_miejsce")
            tableMapping.ColumnMappings.Add("k4_udzial", "k4_udzial")
            tableMapping.ColumnMappings.Add("k4_przychod", "k4_przychod")
            tableMapping.ColumnMappings.Add("k4_koszty", "k4_koszty")
            tableMapping.ColumnMappings.Add("l1_rodzaj", "l1_rodzaj")
            tableMapping.ColumnMappings.Add("l1_nip", "l1_nip")
            tableMapping.ColumnMappings.Add("l1_regon", "l1_regon")
            tableMapping.ColumnMappings.Add("l1_nazwa", "l1_nazwa")
            tableMapping.ColumnMappings.Add("l1_miejsce", "l1_miejsce")
            tableMapping.ColumnMappings.Add("l1_zezwolenie", "l1_zezwolenie")
            tableMapping.ColumnMappings.Add("l1_data1", "l1_data1")
            tableMapping.ColumnMappings.Add("l1_data2", "l1_data2")
            tableMapping.ColumnMappings.Add("l1_udzial", "l1_udzial")
            tableMapping.ColumnMappings.Add("l1_przychod", "l1_przychod")
            tableMapping.ColumnMappings.Add("l1_koszty", "l1_koszty")
            tableMapping.ColumnMappings.Add("l1_zwolniony", "l1_zwolniony")
            tableMapping.ColumnMappings.Add("l1_zwiekszenie", "l1_zwiekszenie")
            tableMapping.ColumnMappings.Add("l2_rodzaj", "l2_rodzaj")
            tableMapping.ColumnMappings.Add("l2_nip", "l2_nip")
            tableMapping.ColumnMappings.Add("l2_regon", "l2_regon")
            tableMapping.ColumnMappings.Add("l2_nazwa", "l2_nazwa")
            tableMapping.ColumnMappings.Add("l2_miejsce", "l2_miejsce")
            tableMapping.ColumnMappings.Add("l2_zezwolenie", "l2_zezwolenie")
            tableMapping.ColumnMappings.Add("l2_data1", "l2_data1")
            tableMapping.ColumnMappings.Add("l2_data2", "l2_data2")
            tableMapping.ColumnMappings.Add("l2_udzial", "l2_udzial")
            tableMapping.ColumnMappings.Add("l2_przychod", "l2_przychod")
            tableMapping.ColumnMappings.Add("l2_koszty", "l2_koszty")
            tableMapping.ColumnMappings.Add("l2_zwolniony", "l2_zwolniony")
            tableMapping.ColumnMappings.Add("l2_zwiekszenie", "l2_zwiekszenie")
            tableMapping.ColumnMappings.Add("m1_zrodlo", "m1_zrodlo")
            tableMapping.ColumnMappings.Add("m1_miejsce", "m1_miejsce")
            tableMapping.ColumnMappings.Add("m1_udzial", "m1_udzial")
            tableMapping.ColumnMappings.Add("m1_przychod", "m1_przychod")
            tableMapping.ColumnMappings.Add("m1_koszty", "m1_koszty")
            tableMapping.ColumnMappings.Add("m2_zrodlo", "m2_zrodlo")
            tableMapping.ColumnMappings.Add("m2_miejsce", "m2_miejsce")
            tableMapping.ColumnMappings.Add("m2_udzial", "m2_udzial")
            tableMapping.ColumnMappings.Add("m2_przychod", "m2_przychod")
            tableMapping.ColumnMappings.Add("m2_koszty", "m2_koszty")
            tableMapping.ColumnMappings.Add("pit_5a", "pit_5a")
            tableMapping.ColumnMappings.Add("pit_5x", "pit_5x")
            tableMapping.ColumnMappings.Add("sse_m", "sse_m")
            tableMapping.ColumnMappings.Add("remanent", "remanent")
            tableMapping.ColumnMappings.Add("p21", "p21")
            tableMapping.ColumnMappings.Add("p22", "p22")
            tableMapping.ColumnMappings.Add("p25", "p25")
            tableMapping.ColumnMappings.Add("p26", "p26")
            tableMapping.ColumnMappings.Add("p27", "p27")
            tableMapping.ColumnMappings.Add("p28", "p28")
            tableMapping.ColumnMappings.Add("p29", "p29")
            tableMapping.ColumnMappings.Add("p30", "p30")
            tableMapping.ColumnMappings.Add("p33", "p33")
            tableMapping.ColumnMappings.Add("p42", "p42")
            tableMapping.ColumnMappings.Add("p44", "p44")
            tableMapping.ColumnMappings.Add("p45", "p45")
            tableMapping.ColumnMappings.Add("p51", "p51")
            tableMapping.ColumnMappings.Add("p53", "p53")
            tableMapping.ColumnMappings.Add("p54", "p54")
            tableMapping.ColumnMappings.Add("p60", "p60")
            tableMapping.ColumnMappings.Add("p62", "p62")
            tableMapping.ColumnMappings.Add("k1_dochod", "k1_dochod")
            tableMapping.ColumnMappings.Add("k2_dochod", "k2_dochod")
            tableMapping.ColumnMappings.Add("k3_dochod", "k3_dochod")
            tableMapping.ColumnMappings.Add("k4_dochod", "k4_dochod")
            tableMapping.ColumnMappings.Add("k1_strata", "k1_strata")
            tableMapping.ColumnMappings.Add("k2_strata", "k2_strata")
            tableMapping.ColumnMappings.Add("k3_strata", "k3_strata")
            tableMapping.ColumnMappings.Add("k4_strata", "k4_strata")
            tableMapping.ColumnMappings.Add("l1_dochod", "l1_dochod")
            tableMapping.ColumnMappings.Add("l2_dochod", "l2_dochod")
            tableMapping.ColumnMappings.Add("l1_strata", "l1_strata")
            tableMapping.ColumnMappings.Add("l2_strata", "l2_strata")
            tableMapping.ColumnMappings.Add("m1_dochod", "m1_dochod")
            tableMapping.ColumnMappings.Add("m2_dochod", "m2_dochod")
            tableMapping.ColumnMappings.Add("m1_strata", "m1_strata")
            tableMapping.ColumnMappings.Add("m2_strata", "m2_strata")
            tableMapping.ColumnMappings.Add("stawka1", "stawka1")
            tableMapping.ColumnMappings.Add("stawka2", "stawka2")
            tableMapping.ColumnMappings.Add("ulga", "ulga")
            tableMapping.ColumnMappings.Add("prog", "prog")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.VelveZo.My.MySettings.Default.sigmapiw_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT miesiac, rok, nazwisko, imie, data_urodzenia,stawka1,stawka2,ulga,prog, p19"& _ 
                ", p20, p23, p24, p31, p32, p34, p35, p36, p37, p38, p39, p40, p41, p43, p46, p47,"& _ 
                " p48, p49, p50, p52, p55, p56, p57, p58, p59, p61, p63, k1_nip, k1_regon, k1_nazwa"& _ 
                ", k1_miejsce, k1_udzial, k1_przychod, k1_koszty, k2_nip, k2_regon, k2_nazwa, k2_m"& _ 
                "iejsce, k2_udzial, k2_przychod, k2_koszty, k3_nip, k3_regon, k3_nazwa, k3_miejsce"& _ 
                ", k3_udzial, k3_przychod, k3_koszty, k4_nip, k4_regon, k4_nazwa, k4_miejsce, k4_u"& _ 
                "dzial, k4_przychod, k4_koszty, l1_rodzaj, l1_nip, l1_regon, l1_nazwa, l1_miejsce,"& _ 
                " l1_zezwolenie, l1_data1, l1_data2, l1_udzial, l1_przychod, l1_koszty, l1_zwolnio"& _ 
                "ny, l1_zwiekszenie, l2_rodzaj, l2_nip, l2_regon, l2_nazwa, l2_miejsce, l2_zezwole"& _ 
                "nie, l2_data1, l2_data2, l2_udzial, l2_przychod, l2_koszty, l2_zwolniony, l2_zwie"& _ 
                "kszenie, m1_zrodlo, m1_miejsce, m1_udzial, m1_przychod, m1_koszty, m2_zrodlo, m2_"& _ 
                "miejsce, m2_udzial, m2_przychod, m2_koszty, pit_5a, pit_5x, sse_m, remanent, p21,"& _ 
                " p22, p25, p26, p27, p28, p29, p30, p33, p42, p44, p45, p51, p53, p54, p60, p62, "& _ 
                "k1_dochod, k2_dochod, k3_dochod, k4_dochod, k1_strata, k2_strata, k3_strata, k4_s"& _ 
                "trata, l1_dochod, l2_dochod, l1_strata, l2_strata, m1_dochod, m2_dochod, m1_strat"& _ 
                "a, m2_strata FROM dbo.fk_sprawozdania_funkcja_pit5_2009(@id_okres_bilansowy, @id_"& _ 
                "okres)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009DataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009DataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_pit5_2009DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            For i = 0 To (Me.CommandCollection.Length - 1)
                Me.CommandCollection(i).CommandTimeout = par_Connectiontimeout
            Next
        End Sub
    End Class
    
End Namespace
