Option Strict Off
Option Explicit On

Namespace DataSetKontaTransakcjeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class kontaTableAdapter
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
            tableMapping.DataSetTable = "konta"
            tableMapping.ColumnMappings.Add("id_konto", "id_konto")
            tableMapping.ColumnMappings.Add("id_okres_bilansowy", "id_okres_bilansowy")
            tableMapping.ColumnMappings.Add("konto", "konto")
            tableMapping.ColumnMappings.Add("konto_poprzednie", "konto_poprzednie")
            tableMapping.ColumnMappings.Add("nazwa_konta", "nazwa_konta")
            tableMapping.ColumnMappings.Add("kod_pocztowy", "kod_pocztowy")
            tableMapping.ColumnMappings.Add("miejscowosc", "miejscowosc")
            tableMapping.ColumnMappings.Add("adres", "adres")
            tableMapping.ColumnMappings.Add("nip", "nip")
            tableMapping.ColumnMappings.Add("konto_bankowe", "konto_bankowe")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[konta] WHERE (([id_konto] = @Original_id_konto) AND ([id_okre"& _ 
                "s_bilansowy] = @Original_id_okres_bilansowy) AND ([konto] = @Original_konto) AN"& _ 
                "D ([konto_poprzednie] = @Original_konto_poprzednie) AND ([nazwa_konta] = @Origin"& _ 
                "al_nazwa_konta) AND ([kod_pocztowy] = @Original_kod_pocztowy) AND ([miejscowosc]"& _ 
                " = @Original_miejscowosc) AND ([adres] = @Original_adres) AND ([nip] = @Original"& _ 
                "_nip) AND ([konto_bankowe] = @Original_konto_bankowe))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_konto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_konto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto_poprzednie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_poprzednie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nazwa_konta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kod_pocztowy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kod_pocztowy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_miejscowosc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "miejscowosc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_adres", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto_bankowe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_bankowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[konta] ([id_okres_bilansowy], [konto], [konto_poprzednie], [n"& _ 
                "azwa_konta], [kod_pocztowy], [miejscowosc], [adres], [nip], [konto_bankowe]) VAL"& _ 
                "UES (@id_okres_bilansowy, @konto, @konto_poprzednie, @nazwa_konta, @kod_pocztowy"& _ 
                ", @miejscowosc, @adres, @nip, @konto_bankowe);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id_konto, id_okres_bil"& _ 
                "ansowy, konto, konto_poprzednie, nazwa_konta, kod_pocztowy, miejscowosc, adres, "& _ 
                "nip, konto_bankowe FROM konta WHERE (id_konto = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_poprzednie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_poprzednie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nazwa_konta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kod_pocztowy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kod_pocztowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@miejscowosc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "miejscowosc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@adres", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_bankowe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_bankowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[konta] SET [id_okres_bilansowy] = @id_okres_bilansowy, [konto] = @k"& _ 
                "onto, [konto_poprzednie] = @konto_poprzednie, [nazwa_konta] = @nazwa_konta, [kod"& _ 
                "_pocztowy] = @kod_pocztowy, [miejscowosc] = @miejscowosc, [adres] = @adres, [nip"& _ 
                "] = @nip, [konto_bankowe] = @konto_bankowe WHERE (([id_konto] = @Original_id_kon"& _ 
                "to) AND ([id_okres_bilansowy] = @Original_id_okres_bilansowy) AND ([konto] = @Or"& _ 
                "iginal_konto) AND ([konto_poprzednie] = @Original_konto_poprzednie) AND ([nazwa_"& _ 
                "konta] = @Original_nazwa_konta) AND ([kod_pocztowy] = @Original_kod_pocztowy) AN"& _ 
                "D ([miejscowosc] = @Original_miejscowosc) AND ([adres] = @Original_adres) AND (["& _ 
                "nip] = @Original_nip) AND ([konto_bankowe] = @Original_konto_bankowe));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id"& _ 
                "_konto, id_okres_bilansowy, konto, konto_poprzednie, nazwa_konta, kod_pocztowy, "& _ 
                "miejscowosc, adres, nip, konto_bankowe FROM konta WHERE (id_konto = @id_konto)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_poprzednie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_poprzednie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nazwa_konta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kod_pocztowy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kod_pocztowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@miejscowosc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "miejscowosc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@adres", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_bankowe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_bankowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_konto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_konto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto_poprzednie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_poprzednie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nazwa_konta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kod_pocztowy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kod_pocztowy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_miejscowosc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "miejscowosc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_adres", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto_bankowe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_bankowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_konto", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id_konto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sigmapiw_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id_konto, id_okres_bilansowy, konto, konto_poprzednie, nazwa_konta, kod_po"& _ 
                "cztowy, miejscowosc, adres, nip, konto_bankowe FROM dbo.konta"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id_konto, id_okres_bilansowy, konto, konto_poprzednie, nazwa_konta, kod_po"& _ 
                "cztowy, miejscowosc, adres, nip, konto_bankowe FROM dbo.konta"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE id_okres_b"& _ 
                "ilansowy=@par_id_okres_bilansowy AND id_konto=@par_id_konto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@par_id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@par_id_konto", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id_konto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetKontaTransakcje.kontaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As DataSetKontaTransakcje.kontaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetKontaTransakcje.kontaDataTable = New DataSetKontaTransakcje.kontaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_id_okres_bilansowy__id_konto(ByVal dataTable As DataSetKontaTransakcje.kontaDataTable, ByVal par_id_okres_bilansowy As Integer, ByVal par_id_konto As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(par_id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(par_id_konto,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy_id_okres_bilansowy__id_konto(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_konto As Integer) As DataSetKontaTransakcje.kontaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(par_id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(par_id_konto,Integer)
            Dim dataTable As DataSetKontaTransakcje.kontaDataTable = New DataSetKontaTransakcje.kontaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSetKontaTransakcje.kontaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSetKontaTransakcje) As Integer
            Return Me.Adapter.Update(dataSet, "konta")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id_konto As Integer, ByVal Original_id_okres_bilansowy As Integer, ByVal Original_konto As String, ByVal Original_konto_poprzednie As String, ByVal Original_nazwa_konta As String, ByVal Original_kod_pocztowy As String, ByVal Original_miejscowosc As String, ByVal Original_adres As String, ByVal Original_nip As String, ByVal Original_konto_bankowe As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id_konto,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_id_okres_bilansowy,Integer)
            If (Original_konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_konto,String)
            End If
            If (Original_konto_poprzednie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto_poprzednie")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_konto_poprzednie,String)
            End If
            If (Original_nazwa_konta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nazwa_konta")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_nazwa_konta,String)
            End If
            If (Original_kod_pocztowy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kod_pocztowy")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_kod_pocztowy,String)
            End If
            If (Original_miejscowosc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_miejscowosc")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_miejscowosc,String)
            End If
            If (Original_adres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_adres")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_adres,String)
            End If
            If (Original_nip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nip")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_nip,String)
            End If
            If (Original_konto_bankowe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto_bankowe")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_konto_bankowe,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal id_okres_bilansowy As Integer, ByVal konto As String, ByVal konto_poprzednie As String, ByVal nazwa_konta As String, ByVal kod_pocztowy As String, ByVal miejscowosc As String, ByVal adres As String, ByVal nip As String, ByVal konto_bankowe As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(konto,String)
            End If
            If (konto_poprzednie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_poprzednie")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(konto_poprzednie,String)
            End If
            If (nazwa_konta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nazwa_konta")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(nazwa_konta,String)
            End If
            If (kod_pocztowy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kod_pocztowy")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(kod_pocztowy,String)
            End If
            If (miejscowosc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("miejscowosc")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(miejscowosc,String)
            End If
            If (adres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("adres")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(adres,String)
            End If
            If (nip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nip")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(nip,String)
            End If
            If (konto_bankowe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_bankowe")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(konto_bankowe,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal id_okres_bilansowy As Integer, ByVal konto As String, ByVal konto_poprzednie As String, ByVal nazwa_konta As String, ByVal kod_pocztowy As String, ByVal miejscowosc As String, ByVal adres As String, ByVal nip As String, ByVal konto_bankowe As String, ByVal Original_id_konto As Integer, ByVal Original_id_okres_bilansowy As Integer, ByVal Original_konto As String, ByVal Original_konto_poprzednie As String, ByVal Original_nazwa_konta As String, ByVal Original_kod_pocztowy As String, ByVal Original_miejscowosc As String, ByVal Original_adres As String, ByVal Original_nip As String, ByVal Original_konto_bankowe As String, ByVal id_konto As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(konto,String)
            End If
            If (konto_poprzednie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_poprzednie")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(konto_poprzednie,String)
            End If
            If (nazwa_konta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nazwa_konta")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(nazwa_konta,String)
            End If
            If (kod_pocztowy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("kod_pocztowy")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(kod_pocztowy,String)
            End If
            If (miejscowosc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("miejscowosc")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(miejscowosc,String)
            End If
            If (adres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("adres")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(adres,String)
            End If
            If (nip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nip")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(nip,String)
            End If
            If (konto_bankowe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_bankowe")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(konto_bankowe,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_id_konto,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_id_okres_bilansowy,Integer)
            If (Original_konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_konto,String)
            End If
            If (Original_konto_poprzednie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto_poprzednie")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_konto_poprzednie,String)
            End If
            If (Original_nazwa_konta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nazwa_konta")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_nazwa_konta,String)
            End If
            If (Original_kod_pocztowy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_kod_pocztowy")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_kod_pocztowy,String)
            End If
            If (Original_miejscowosc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_miejscowosc")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_miejscowosc,String)
            End If
            If (Original_adres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_adres")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_adres,String)
            End If
            If (Original_nip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nip")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_nip,String)
            End If
            If (Original_konto_bankowe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto_bankowe")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_konto_bankowe,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(id_konto,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal id_okres_bilansowy As Integer, ByVal konto As String, ByVal konto_poprzednie As String, ByVal nazwa_konta As String, ByVal kod_pocztowy As String, ByVal miejscowosc As String, ByVal adres As String, ByVal nip As String, ByVal konto_bankowe As String, ByVal Original_id_konto As Integer, ByVal Original_id_okres_bilansowy As Integer, ByVal Original_konto As String, ByVal Original_konto_poprzednie As String, ByVal Original_nazwa_konta As String, ByVal Original_kod_pocztowy As String, ByVal Original_miejscowosc As String, ByVal Original_adres As String, ByVal Original_nip As String, ByVal Original_konto_bankowe As String) As Integer
            Return Me.Update(id_okres_bilansowy, konto, konto_poprzednie, nazwa_konta, kod_pocztowy, miejscowosc, adres, nip, konto_bankowe, Original_id_konto, Original_id_okres_bilansowy, Original_konto, Original_konto_poprzednie, Original_nazwa_konta, Original_kod_pocztowy, Original_miejscowosc, Original_adres, Original_nip, Original_konto_bankowe, Original_id_konto)
        End Function
    End Class
    
End Namespace
