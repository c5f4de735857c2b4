Option Strict Off
Option Explicit On

Namespace DataSetRejestryVATTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_wydruk_faktur_wg_kontrahentowTableAdapter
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
            tableMapping.DataSetTable = "fk_wydruk_faktur_wg_kontrahentow"
            tableMapping.ColumnMappings.Add("id_okres", "id_okres")
            tableMapping.ColumnMappings.Add("id_rejestr", "id_rejestr")
            tableMapping.ColumnMappings.Add("id_faktura", "id_faktura")
            tableMapping.ColumnMappings.Add("konto", "konto")
            tableMapping.ColumnMappings.Add("nip", "nip")
            tableMapping.ColumnMappings.Add("nazwa", "nazwa")
            tableMapping.ColumnMappings.Add("rejestr", "rejestr")
            tableMapping.ColumnMappings.Add("numer_pozycji", "numer_pozycji")
            tableMapping.ColumnMappings.Add("dziennik", "dziennik")
            tableMapping.ColumnMappings.Add("numer_dokumentu", "numer_dokumentu")
            tableMapping.ColumnMappings.Add("numer_faktury", "numer_faktury")
            tableMapping.ColumnMappings.Add("dotyczy_faktury", "dotyczy_faktury")
            tableMapping.ColumnMappings.Add("data1", "data1")
            tableMapping.ColumnMappings.Add("netto", "netto")
            tableMapping.ColumnMappings.Add("vat", "vat")
            tableMapping.ColumnMappings.Add("brutto", "brutto")
            tableMapping.ColumnMappings.Add("nazwa_okresu", "nazwa_okresu")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.VelveZo.My.MySettings.Default.brivefen_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id_okres, id_rejestr, id_faktura, konto, nip, nazwa, rejestr, numer_pozycj"& _ 
                "i, dziennik, numer_dokumentu, numer_faktury, dotyczy_faktury, data1, netto, vat,"& _ 
                " brutto,nazwa_okresu FROM dbo.fk_wydruk_faktur_wg_kontrahentow(@id_okres, @typ_r"& _ 
                "ejestru, @rejestr_od, @rejestr_do, @konto_od, @konto_do)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY konto,rejestr,numer_pozy"& _ 
                "cji"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@typ_rejestru", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rejestr_od", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rejestr_do", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_od", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_do", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetRejestryVAT.fk_wydruk_faktur_wg_kontrahentowDataTable, ByVal id_okres As Integer, ByVal typ_rejestru As Integer, ByVal rejestr_od As String, ByVal rejestr_do As String, ByVal konto_od As String, ByVal konto_do As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(typ_rejestru,Integer)
            If (rejestr_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_od")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(rejestr_od,String)
            End If
            If (rejestr_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_do")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(rejestr_do,String)
            End If
            If (konto_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_od")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(konto_od,String)
            End If
            If (konto_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_do")
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(konto_do,String)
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
        Public Overloads Overridable Function GetData(ByVal id_okres As Integer, ByVal typ_rejestru As Integer, ByVal rejestr_od As String, ByVal rejestr_do As String, ByVal konto_od As String, ByVal konto_do As String) As DataSetRejestryVAT.fk_wydruk_faktur_wg_kontrahentowDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(typ_rejestru,Integer)
            If (rejestr_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_od")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(rejestr_od,String)
            End If
            If (rejestr_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_do")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(rejestr_do,String)
            End If
            If (konto_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_od")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(konto_od,String)
            End If
            If (konto_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_do")
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(konto_do,String)
            End If
            Dim dataTable As DataSetRejestryVAT.fk_wydruk_faktur_wg_kontrahentowDataTable = New DataSetRejestryVAT.fk_wydruk_faktur_wg_kontrahentowDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        '************************************
        Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            With Me._commandCollection
                For i = 0 To Me.CommandCollection.Length - 1
                    _commandCollection(i).CommandTimeout = par_Connectiontimeout
                Next
            End With
        End Sub
        '************************************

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
    Public Class fk_wydruk_faktur_wg_dziennikowTableAdapter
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
            tableMapping.DataSetTable = "fk_wydruk_faktur_wg_dziennikow"
            tableMapping.ColumnMappings.Add("id_okres", "id_okres")
            tableMapping.ColumnMappings.Add("id_rejestr", "id_rejestr")
            tableMapping.ColumnMappings.Add("id_faktura", "id_faktura")
            tableMapping.ColumnMappings.Add("konto", "konto")
            tableMapping.ColumnMappings.Add("rejestr", "rejestr")
            tableMapping.ColumnMappings.Add("numer_pozycji", "numer_pozycji")
            tableMapping.ColumnMappings.Add("dziennik", "dziennik")
            tableMapping.ColumnMappings.Add("numer_dokumentu", "numer_dokumentu")
            tableMapping.ColumnMappings.Add("nazwa_dziennika", "nazwa_dziennika")
            tableMapping.ColumnMappings.Add("numer_faktury", "numer_faktury")
            tableMapping.ColumnMappings.Add("dotyczy_faktury", "dotyczy_faktury")
            tableMapping.ColumnMappings.Add("data1", "data1")
            tableMapping.ColumnMappings.Add("netto", "netto")
            tableMapping.ColumnMappings.Add("vat", "vat")
            tableMapping.ColumnMappings.Add("brutto", "brutto")
            tableMapping.ColumnMappings.Add("nazwa_okresu", "nazwa_okresu")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.VelveZo.My.MySettings.Default.brivefen_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id_okres, id_rejestr, id_faktura, konto, rejestr, numer_pozycji, dziennik,"& _ 
                " numer_dokumentu, nazwa_dziennika, numer_faktury, dotyczy_faktury, data1, netto,"& _ 
                " vat, brutto,nazwa_okresu FROM dbo.fk_wydruk_faktur_wg_dziennikow(@id_okres, @ty"& _ 
                "p_rejestru, @rejestr_od, @rejestr_do, @dziennik_od, @dziennik_do,@pozycja_od,@po"& _ 
                "zycja_do)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY dziennik,rejestr,numer_pozycji"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@typ_rejestru", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rejestr_od", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rejestr_do", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dziennik_od", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dziennik_do", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pozycja_od", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pozycja_do", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetRejestryVAT.fk_wydruk_faktur_wg_dziennikowDataTable, ByVal id_okres As Integer, ByVal typ_rejestru As Integer, ByVal rejestr_od As String, ByVal rejestr_do As String, ByVal dziennik_od As String, ByVal dziennik_do As String, ByVal pozycja_od As Integer, ByVal pozycja_do As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(typ_rejestru,Integer)
            If (rejestr_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_od")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(rejestr_od,String)
            End If
            If (rejestr_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_do")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(rejestr_do,String)
            End If
            If (dziennik_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dziennik_od")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(dziennik_od,String)
            End If
            If (dziennik_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dziennik_do")
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(dziennik_do,String)
            End If
            Me.Adapter.SelectCommand.Parameters(6).Value = CType(pozycja_od,Integer)
            Me.Adapter.SelectCommand.Parameters(7).Value = CType(pozycja_do,Integer)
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
        Public Overloads Overridable Function GetData(ByVal id_okres As Integer, ByVal typ_rejestru As Integer, ByVal rejestr_od As String, ByVal rejestr_do As String, ByVal dziennik_od As String, ByVal dziennik_do As String, ByVal pozycja_od As Integer, ByVal pozycja_do As Integer) As DataSetRejestryVAT.fk_wydruk_faktur_wg_dziennikowDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(typ_rejestru,Integer)
            If (rejestr_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_od")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(rejestr_od,String)
            End If
            If (rejestr_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rejestr_do")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(rejestr_do,String)
            End If
            If (dziennik_od Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dziennik_od")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(dziennik_od,String)
            End If
            If (dziennik_do Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dziennik_do")
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(dziennik_do,String)
            End If
            Me.Adapter.SelectCommand.Parameters(6).Value = CType(pozycja_od,Integer)
            Me.Adapter.SelectCommand.Parameters(7).Value = CType(pozycja_do,Integer)
            Dim dataTable As DataSetRejestryVAT.fk_wydruk_faktur_wg_dziennikowDataTable = New DataSetRejestryVAT.fk_wydruk_faktur_wg_dziennikowDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        '************************************
        Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            With Me._commandCollection
                For i = 0 To Me.CommandCollection.Length - 1
                    _commandCollection(i).CommandTimeout = par_Connectiontimeout
                Next
            End With
        End Sub
        '************************************
    End Class
    
End Namespace
