Option Strict Off
Option Explicit On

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
    Public Class fk_sprawozdania_funkcja_pit5l_2009TableAdapter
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
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_pit5l_2009"
            tableMapping.ColumnMappings.Add("miesiac", "miesiac")
            tableMapping.ColumnMappings.Add("rok", "rok")
            tableMapping.ColumnMappings.Add("nazwisko", "nazwisko")
            tableMapping.ColumnMappings.Add("imie", "imie")
            tableMapping.ColumnMappings.Add("data_urodzenia", "data_urodzenia")
            tableMapping.ColumnMappings.Add("numer_decyzji", "numer_decyzji")
            tableMapping.ColumnMappings.Add("data_decyzji", "data_decyzji")
            tableMapping.ColumnMappings.Add("p19", "p19")
            tableMapping.ColumnMappings.Add("p20", "p20")
            tableMapping.ColumnMappings.Add("p23", "p23")
            tableMapping.ColumnMappings.Add("p24", "p24")
            tableMapping.ColumnMappings.Add("p26", "p26")
            tableMapping.ColumnMappings.Add("p29", "p29")
            tableMapping.ColumnMappings.Add("p31", "p31")
            tableMapping.ColumnMappings.Add("p34", "p34")
            tableMapping.ColumnMappings.Add("p35", "p35")
            tableMapping.ColumnMappings.Add("p36", "p36")
            tableMapping.ColumnMappings.Add("p37", "p37")
            tableMapping.ColumnMappings.Add("p38", "p38")
            tableMapping.ColumnMappings.Add("p40", "p40")
            tableMapping.ColumnMappings.Add("p42", "p42")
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
            tableMapping.ColumnMappings.Add("remanent", "remanent")
            tableMapping.ColumnMappings.Add("p21", "p21")
            tableMapping.ColumnMappings.Add("p22", "p22")
            tableMapping.ColumnMappings.Add("p25", "p25")
            tableMapping.ColumnMappings.Add("p27", "p27")
            tableMapping.ColumnMappings.Add("p28", "p28")
            tableMapping.ColumnMappings.Add("p30", "p30")
            tableMapping.ColumnMappings.Add("p32", "p32")
            tableMapping.ColumnMappings.Add("p33", "p33")
            tableMapping.ColumnMappings.Add("p39", "p39")
            tableMapping.ColumnMappings.Add("p41", "p41")
            tableMapping.ColumnMappings.Add("k1_dochod", "k1_dochod")
            tableMapping.ColumnMappings.Add("k2_dochod", "k2_dochod")
            tableMapping.ColumnMappings.Add("k3_dochod", "k3_dochod")
            tableMapping.ColumnMappings.Add("k4_dochod", "k4_dochod")
            tableMapping.ColumnMappings.Add("k1_strata", "k1_strata")
            tableMapping.ColumnMappings.Add("k2_strata", "k2_strata")
            tableMapping.ColumnMappings.Add("k3_strata", "k3_strata")
            tableMapping.ColumnMappings.Add("k4_strata", "k4_strata")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.brivefen_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT miesiac, rok, nazwisko, imie, data_urodzenia, numer_decyzji, data_decyzji, "& _ 
                "p19, p20, p23, p24, p26, p29, p31, p34, p35, p36, p37, p38, p40, p42, k1_nip, k1_"& _ 
                "regon, k1_nazwa, k1_miejsce, k1_udzial, k1_przychod, k1_koszty, k2_nip, k2_regon,"& _ 
                " k2_nazwa, k2_miejsce, k2_udzial, k2_przychod, k2_koszty, k3_nip, k3_regon, k3_na"& _ 
                "zwa, k3_miejsce, k3_udzial, k3_przychod, k3_koszty, k4_nip, k4_regon, k4_nazwa, "& _ 
                "k4_miejsce, k4_udzial, k4_przychod, k4_koszty, m1_zrodlo, m1_miejsce, m1_udzial,"& _ 
                " m1_przychod, m1_koszty, m2_zrodlo, m2_miejsce, m2_udzial, m2_przychod, m2_koszt"& _ 
                "y, pit_5a, pit_5x, remanent, p21, p22, p25, p27, p28, p30, p32, p33, p39, p41, k"& _ 
                "1_dochod, k2_dochod, k3_dochod, k4_dochod, k1_strata, k2_strata, k3_strata, k4_st"& _ 
                "rata FROM dbo.fk_sprawozdania_funkcja_pit5l_2009(@id_okres_bilansowy, @id_okres)"& _ 
                ""
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_pit5l_2009DataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As DataSetSprawozdania.fk_sprawozdania_funkcja_pit5l_2009DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_pit5l_2009DataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_pit5l_2009DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Please call this function in aby form control prior use tableadapter
        ''' </summary>
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            For i = 0 To Me.CommandCollection.Length - 1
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
    Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter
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
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2"
            tableMapping.ColumnMappings.Add("miesiac", "miesiac")
            tableMapping.ColumnMappings.Add("rok", "rok")
            tableMapping.ColumnMappings.Add("grupa", "grupa")
            tableMapping.ColumnMappings.Add("wiersz", "wiersz")
            tableMapping.ColumnMappings.Add("symbol", "symbol")
            tableMapping.ColumnMappings.Add("p0_naglowek", "p0_naglowek")
            tableMapping.ColumnMappings.Add("p1_naglowek", "p1_naglowek")
            tableMapping.ColumnMappings.Add("p2_naglowek", "p2_naglowek")
            tableMapping.ColumnMappings.Add("p0_grupa", "p0_grupa")
            tableMapping.ColumnMappings.Add("p0_wiersz", "p0_wiersz")
            tableMapping.ColumnMappings.Add("p1_wiersz", "p1_wiersz")
            tableMapping.ColumnMappings.Add("p2_wiersz", "p2_wiersz")
            tableMapping.ColumnMappings.Add("placowka", "placowka")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.brivefen_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT miesiac, rok, grupa, wiersz, symbol, p0_naglowek, p1_naglowek, p2_naglowek,"& _ 
                " p0_grupa, p0_wiersz, p1_wiersz, p2_wiersz, placowka FROM dbo.fk_sprawozdania_fu"& _ 
                "nkcja_sprawozdanie_pomocnicze2(@id_okres_bilansowy, @id_okres, @placowka)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"order by grupa,wiers"& _ 
                "z"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@placowka", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal placowka As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (placowka Is Nothing) Then
                Throw New Global.System.ArgumentNullException("placowka")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(placowka,String)
            End If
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
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal placowka As String) As DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (placowka Is Nothing) Then
                Throw New Global.System.ArgumentNullException("placowka")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(placowka,String)
            End If
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Please call this function in aby form control prior use tableadapter
        ''' </summary>
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)

            For i = 0 To Me.CommandCollection.Length - 1
                Me.CommandCollection(i).CommandTimeout = par_Connectiontimeout
            Next
        End Sub

    End Class
    
End Namespace
