Option Strict Off
Option Explicit On

Namespace DataSetDziennikiTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_wydruk_transakcji_w_ukladzie_kont_analitycznychTableAdapter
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
            tableMapping.DataSetTable = "fk_wydruk_transakcji_w_ukladzie_kont_analitycznych"
            tableMapping.ColumnMappings.Add("konto", "konto")
            tableMapping.ColumnMappings.Add("typ", "typ")
            tableMapping.ColumnMappings.Add("nazwa", "nazwa")
            tableMapping.ColumnMappings.Add("obroty_wn_p", "obroty_wn_p")
            tableMapping.ColumnMappings.Add("obroty_ma_p", "obroty_ma_p")
            tableMapping.ColumnMappings.Add("dziennik", "dziennik")
            tableMapping.ColumnMappings.Add("numer_dokumentu", "numer_dokumentu")
            tableMapping.ColumnMappings.Add("numer_pozycji", "numer_pozycji")
            tableMapping.ColumnMappings.Add("data_dokumentu", "data_dokumentu")
            tableMapping.ColumnMappings.Add("termin_platnosci", "termin_platnosci")
            tableMapping.ColumnMappings.Add("obroty_wn_m", "obroty_wn_m")
            tableMapping.ColumnMappings.Add("obroty_ma_m", "obroty_ma_m")
            tableMapping.ColumnMappings.Add("kierunek", "kierunek")
            tableMapping.ColumnMappings.Add("tresc", "tresc")
            tableMapping.ColumnMappings.Add("uwagi", "uwagi")
            tableMapping.ColumnMappings.Add("liczba", "liczba")
            tableMapping.ColumnMappings.Add("ukryte", "ukryte")
            tableMapping.ColumnMappings.Add("dokument", "dokument")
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
            Me._commandCollection(0).CommandText = "SELECT konto, typ, nazwa, obroty_wn_p, obroty_ma_p, dziennik, numer_dokumentu, num"& _ 
                "er_pozycji, dokument, data_dokumentu, termin_platnosci, obroty_wn_m, obroty_ma_"& _ 
                "m, kierunek, tresc, uwagi, liczba, ukryte FROM dbo.fk_wydruk_transakcji_w_uklad"& _ 
                "zie_kont_analitycznych(@id_okres_bilansowy, @id_okres, @konto_od, @konto_do, @t"& _ 
                "ylko_niezerowe,@id_waluta,@uzytkownik)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY konto, typ"& _ 
                ", dziennik, numer_dokumentu, numer_pozycji"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_od", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_do", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tylko_niezerowe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_waluta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uzytkownik", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetDzienniki.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal konto_od As String, ByVal konto_do As String, ByVal tylko_niezerowe As Integer, ByVal id_waluta As Integer, ByVal uzytkownik As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (konto_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_od")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(konto_od,String)
            End If
            If (konto_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_do")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(konto_do,String)
            End If
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(tylko_niezerowe,Integer)
            Me.Adapter.SelectCommand.Parameters(5).Value = CType(id_waluta,Integer)
            If (uzytkownik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("uzytkownik")
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(uzytkownik,String)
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
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal konto_od As String, ByVal konto_do As String, ByVal tylko_niezerowe As Integer, ByVal id_waluta As Integer, ByVal uzytkownik As String) As DataSetDzienniki.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (konto_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_od")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(konto_od,String)
            End If
            If (konto_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_do")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(konto_do,String)
            End If
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(tylko_niezerowe,Integer)
            Me.Adapter.SelectCommand.Parameters(5).Value = CType(id_waluta,Integer)
            If (uzytkownik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("uzytkownik")
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(uzytkownik,String)
            End If
            Dim dataTable As DataSetDzienniki.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable = New DataSetDzienniki.fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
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
    Public Class fk_wydruk_wyszukiwanie_pozycjiTableAdapter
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
            tableMapping.DataSetTable = "fk_wydruk_wyszukiwanie_pozycji"
            tableMapping.ColumnMappings.Add("id_dekret", "id_dekret")
            tableMapping.ColumnMappings.Add("numer_okresu", "numer_okresu")
            tableMapping.ColumnMappings.Add("dziennik", "dziennik")
            tableMapping.ColumnMappings.Add("numer_dokumentu", "numer_dokumentu")
            tableMapping.ColumnMappings.Add("numer_pozycji", "numer_pozycji")
            tableMapping.ColumnMappings.Add("data_dokumentu", "data_dokumentu")
            tableMapping.ColumnMappings.Add("konto", "konto")
            tableMapping.ColumnMappings.Add("wn", "wn")
            tableMapping.ColumnMappings.Add("ma", "ma")
            tableMapping.ColumnMappings.Add("tresc", "tresc")
            tableMapping.ColumnMappings.Add("waluta", "waluta")
            tableMapping.ColumnMappings.Add("wn_waluta", "wn_waluta")
            tableMapping.ColumnMappings.Add("ma_waluta", "ma_waluta")
            tableMapping.ColumnMappings.Add("ukryte", "ukryte")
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
            Me._commandCollection(0).CommandText = "SELECT id_dekret, numer_okresu, dziennik, numer_dokumentu, numer_pozycji, data_dok"& _ 
                "umentu, konto, wn, ma, tresc, waluta, wn_waluta, ma_waluta,ukryte FROM dbo.fk_wy"& _ 
                "druk_wyszukiwanie_pozycji(@id_okres_bilansowy, @id_okres, @id_dziennik, @numer_d"& _ 
                "okumentu_od, @numer_dokumentu_do, @data_dokumentu_od, @data_dokumentu_do, @kont"& _ 
                "o, @kwota_od, @kwota_do, @id_waluta, @kwota_waluty_od, @kwota_waluty_do, @tresc"& _ 
                ", @uzytkownik)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY  numer_okresu,dziennik, numer_dokumentu, n"& _ 
                "umer_pozycji"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dziennik", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numer_dokumentu_od", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numer_dokumentu_do", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data_dokumentu_od", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data_dokumentu_do", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota_od", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota_do", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_waluta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota_waluty_od", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota_waluty_do", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uzytkownik", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetDzienniki.fk_wydruk_wyszukiwanie_pozycjiDataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal id_dziennik As Integer, ByVal numer_dokumentu_od As Integer, ByVal numer_dokumentu_do As Integer, ByVal data_dokumentu_od As Date, ByVal data_dokumentu_do As Date, ByVal konto As String, ByVal kwota_od As Decimal, ByVal kwota_do As Decimal, ByVal id_waluta As Integer, ByVal kwota_waluty_od As Decimal, ByVal kwota_waluty_do As Decimal, ByVal tresc As String, ByVal uzytkownik As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_dziennik,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(numer_dokumentu_od,Integer)
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(numer_dokumentu_do,Integer)
            Me.Adapter.SelectCommand.Parameters(5).Value = CType(data_dokumentu_od,Date)
            Me.Adapter.SelectCommand.Parameters(6).Value = CType(data_dokumentu_do,Date)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(konto,String)
            End If
            Me.Adapter.SelectCommand.Parameters(8).Value = CType(kwota_od,Decimal)
            Me.Adapter.SelectCommand.Parameters(9).Value = CType(kwota_do,Decimal)
            Me.Adapter.SelectCommand.Parameters(10).Value = CType(id_waluta,Integer)
            Me.Adapter.SelectCommand.Parameters(11).Value = CType(kwota_waluty_od,Decimal)
            Me.Adapter.SelectCommand.Parameters(12).Value = CType(kwota_waluty_do,Decimal)
            If (tresc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tresc")
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(tresc,String)
            End If
            If (uzytkownik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("uzytkownik")
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(uzytkownik,String)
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
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal id_dziennik As Integer, ByVal numer_dokumentu_od As Integer, ByVal numer_dokumentu_do As Integer, ByVal data_dokumentu_od As Date, ByVal data_dokumentu_do As Date, ByVal konto As String, ByVal kwota_od As Decimal, ByVal kwota_do As Decimal, ByVal id_waluta As Integer, ByVal kwota_waluty_od As Decimal, ByVal kwota_waluty_do As Decimal, ByVal tresc As String, ByVal uzytkownik As String) As DataSetDzienniki.fk_wydruk_wyszukiwanie_pozycjiDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_dziennik,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(numer_dokumentu_od,Integer)
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(numer_dokumentu_do,Integer)
            Me.Adapter.SelectCommand.Parameters(5).Value = CType(data_dokumentu_od,Date)
            Me.Adapter.SelectCommand.Parameters(6).Value = CType(data_dokumentu_do,Date)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(konto,String)
            End If
            Me.Adapter.SelectCommand.Parameters(8).Value = CType(kwota_od,Decimal)
            Me.Adapter.SelectCommand.Parameters(9).Value = CType(kwota_do,Decimal)
            Me.Adapter.SelectCommand.Parameters(10).Value = CType(id_waluta,Integer)
            Me.Adapter.SelectCommand.Parameters(11).Value = CType(kwota_waluty_od,Decimal)
            Me.Adapter.SelectCommand.Parameters(12).Value = CType(kwota_waluty_do,Decimal)
            If (tresc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tresc")
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(tresc,String)
            End If
            If (uzytkownik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("uzytkownik")
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(uzytkownik,String)
            End If
            Dim dataTable As DataSetDzienniki.fk_wydruk_wyszukiwanie_pozycjiDataTable = New DataSetDzienniki.fk_wydruk_wyszukiwanie_pozycjiDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            For i = 0 To Me.CommandCollection.Length - 1
                Me.CommandCollection(i).CommandTimeout = par_Connectiontimeout
            Next
        End Sub
    End Class
    
End Namespace
