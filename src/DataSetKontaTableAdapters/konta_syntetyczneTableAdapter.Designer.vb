Namespace DataSetKontaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class konta_syntetyczneTableAdapter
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
            tableMapping.DataSetTable = "konta_syntetyczne"
            tableMapping.ColumnMappings.Add("id_konto_syntetyczne", "id_konto_syntetyczne")
            tableMapping.ColumnMappings.Add("id_okres_bilansowy", "id_okres_bilansowy")
            tableMapping.ColumnMappings.Add("konto_syntetyczne", "konto_syntetyczne")
            tableMapping.ColumnMappings.Add("nazwa_konta_syntetycznego", "nazwa_konta_syntetycznego")
            tableMapping.ColumnMappings.Add("bilansowe", "bilansowe")
            tableMapping.ColumnMappings.Add("wynikowe", "wynikowe")
            tableMapping.ColumnMappings.Add("pozabilansowe", "pozabilansowe")
            tableMapping.ColumnMappings.Add("rozrachunkowe", "rozrachunkowe")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[konta_syntetyczne] WHERE (([id_konto_syntetyczne] = @Original_"& _ 
                "id_konto_syntetyczne) AND ([id_okres_bilansowy] = @Original_id_okres_bilansowy)"& _ 
                " AND ([konto_syntetyczne] = @Original_konto_syntetyczne) AND ([nazwa_konta_synte"& _ 
                "tycznego] = @Original_nazwa_konta_syntetycznego) AND ([bilansowe] = @Original_bi"& _ 
                "lansowe) AND ([wynikowe] = @Original_wynikowe) AND ([pozabilansowe] = @Original_"& _ 
                "pozabilansowe) AND ([rozrachunkowe] = @Original_rozrachunkowe))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_konto_syntetyczne", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_konto_syntetyczne", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto_syntetyczne", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_syntetyczne", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nazwa_konta_syntetycznego", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta_syntetycznego", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_bilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "bilansowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_wynikowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wynikowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pozabilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pozabilansowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rozrachunkowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rozrachunkowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[konta_syntetyczne] ([id_okres_bilansowy], [konto_syntetyczne], "& _ 
                "[nazwa_konta_syntetycznego], [bilansowe], [wynikowe], [pozabilansowe], [rozrachu"& _ 
                "nkowe]) VALUES (@id_okres_bilansowy, @konto_syntetyczne, @nazwa_konta_syntetyczn"& _ 
                "ego, @bilansowe, @wynikowe, @pozabilansowe, @rozrachunkowe);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id_konto_syntetyczne,"& _ 
                " id_okres_bilansowy, konto_syntetyczne, nazwa_konta_syntetycznego, bilansowe, wy"& _ 
                "nikowe, pozabilansowe, rozrachunkowe FROM konta_syntetyczne WHERE (id_konto_synt"& _ 
                "etyczne = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_syntetyczne", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_syntetyczne", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nazwa_konta_syntetycznego", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta_syntetycznego", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@bilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "bilansowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@wynikowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wynikowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pozabilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pozabilansowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rozrachunkowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rozrachunkowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[konta_syntetyczne] SET [id_okres_bilansowy] = @id_okres_bilansowy, ["& _ 
                "konto_syntetyczne] = @konto_syntetyczne, [nazwa_konta_syntetycznego] = @nazwa_ko"& _ 
                "nta_syntetycznego, [bilansowe] = @bilansowe, [wynikowe] = @wynikowe, [pozabilans"& _ 
                "owe] = @pozabilansowe, [rozrachunkowe] = @rozrachunkowe WHERE (([id_konto_syntet"& _ 
                "yczne] = @Original_id_konto_syntetyczne) AND ([id_okres_bilansowy] = @Original_i"& _ 
                "d_okres_bilansowy) AND ([konto_syntetyczne] = @Original_konto_syntetyczne) AND ("& _ 
                "[nazwa_konta_syntetycznego] = @Original_nazwa_konta_syntetycznego) AND ([bilanso"& _ 
                "we] = @Original_bilansowe) AND ([wynikowe] = @Original_wynikowe) AND ([pozabilan"& _ 
                "sowe] = @Original_pozabilansowe) AND ([rozrachunkowe] = @Original_rozrachunkowe)"& _ 
                ");"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id_konto_syntetyczne, id_okres_bilansowy, konto_syntetyczne, naz"& _ 
                "wa_konta_syntetycznego, bilansowe, wynikowe, pozabilansowe, rozrachunkowe FROM k"& _ 
                "onta_syntetyczne WHERE (id_konto_syntetyczne = @id_konto_syntetyczne)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_syntetyczne", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_syntetyczne", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nazwa_konta_syntetycznego", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta_syntetycznego", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@bilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "bilansowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@wynikowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wynikowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pozabilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pozabilansowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rozrachunkowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rozrachunkowe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_konto_syntetyczne", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_konto_syntetyczne", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_konto_syntetyczne", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "konto_syntetyczne", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nazwa_konta_syntetycznego", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nazwa_konta_syntetycznego", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_bilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "bilansowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_wynikowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "wynikowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pozabilansowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pozabilansowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rozrachunkowe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rozrachunkowe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_konto_syntetyczne", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id_konto_syntetyczne", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT id_konto_syntetyczne, id_okres_bilansowy, konto_syntetyczne, nazwa_konta_s"& _ 
                "yntetycznego, bilansowe, wynikowe, pozabilansowe, rozrachunkowe FROM dbo.kont"& _ 
                "a_syntetyczne"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id_konto_syntetyczne, id_okres_bilansowy, konto_syntetyczne, nazwa_konta_s"& _ 
                "yntetycznego, bilansowe, wynikowe, pozabilansowe, rozrachunkowe "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM d"& _ 
                "bo.konta_syntetyczne"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  id_okres_bilansowy=@id_okres_bilansowy"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"OR"& _ 
                "DER BY konto_syntetyczne"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id_okres_bilansowy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetKonta.konta_syntetyczneDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetKonta.konta_syntetyczneDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetKonta.konta_syntetyczneDataTable = New DataSetKonta.konta_syntetyczneDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_id_okres_bilansowy(ByVal dataTable As DataSetKonta.konta_syntetyczneDataTable, ByVal id_okres_bilansowy As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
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
        Public Overloads Overridable Function GetDataBy_id_okres_bilansowy(ByVal id_okres_bilansowy As Integer) As DataSetKonta.konta_syntetyczneDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Dim dataTable As DataSetKonta.konta_syntetyczneDataTable = New DataSetKonta.konta_syntetyczneDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSetKonta.konta_syntetyczneDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSetKonta) As Integer
            Return Me.Adapter.Update(dataSet, "konta_syntetyczne")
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
        Public Overloads Overridable Function Delete(ByVal Original_id_konto_syntetyczne As Integer, ByVal Original_id_okres_bilansowy As Integer, ByVal Original_konto_syntetyczne As String, ByVal Original_nazwa_konta_syntetycznego As String, ByVal Original_bilansowe As Boolean, ByVal Original_wynikowe As Boolean, ByVal Original_pozabilansowe As Boolean, ByVal Original_rozrachunkowe As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id_konto_syntetyczne,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_id_okres_bilansowy,Integer)
            If (Original_konto_syntetyczne Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto_syntetyczne")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_konto_syntetyczne,String)
            End If
            If (Original_nazwa_konta_syntetycznego Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nazwa_konta_syntetycznego")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_nazwa_konta_syntetycznego,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_bilansowe,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_wynikowe,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_pozabilansowe,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_rozrachunkowe,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal id_okres_bilansowy As Integer, ByVal konto_syntetyczne As String, ByVal nazwa_konta_syntetycznego As String, ByVal bilansowe As Boolean, ByVal wynikowe As Boolean, ByVal pozabilansowe As Boolean, ByVal rozrachunkowe As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            If (konto_syntetyczne Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_syntetyczne")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(konto_syntetyczne,String)
            End If
            If (nazwa_konta_syntetycznego Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nazwa_konta_syntetycznego")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(nazwa_konta_syntetycznego,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(bilansowe,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(wynikowe,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(pozabilansowe,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(rozrachunkowe,Boolean)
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
        Public Overloads Overridable Function Update(ByVal id_okres_bilansowy As Integer, ByVal konto_syntetyczne As String, ByVal nazwa_konta_syntetycznego As String, ByVal bilansowe As Boolean, ByVal wynikowe As Boolean, ByVal pozabilansowe As Boolean, ByVal rozrachunkowe As Boolean, ByVal Original_id_konto_syntetyczne As Integer, ByVal Original_id_okres_bilansowy As Integer, ByVal Original_konto_syntetyczne As String, ByVal Original_nazwa_konta_syntetycznego As String, ByVal Original_bilansowe As Boolean, ByVal Original_wynikowe As Boolean, ByVal Original_pozabilansowe As Boolean, ByVal Original_rozrachunkowe As Boolean, ByVal id_konto_syntetyczne As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            If (konto_syntetyczne Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto_syntetyczne")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(konto_syntetyczne,String)
            End If
            If (nazwa_konta_syntetycznego Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nazwa_konta_syntetycznego")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(nazwa_konta_syntetycznego,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(bilansowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(wynikowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(pozabilansowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(rozrachunkowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_id_konto_syntetyczne,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_id_okres_bilansowy,Integer)
            If (Original_konto_syntetyczne Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_konto_syntetyczne")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_konto_syntetyczne,String)
            End If
            If (Original_nazwa_konta_syntetycznego Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_nazwa_konta_syntetycznego")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_nazwa_konta_syntetycznego,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_bilansowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_wynikowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_pozabilansowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_rozrachunkowe,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(id_konto_syntetyczne,Integer)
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
        Public Overloads Overridable Function Update(ByVal id_okres_bilansowy As Integer, ByVal konto_syntetyczne As String, ByVal nazwa_konta_syntetycznego As String, ByVal bilansowe As Boolean, ByVal wynikowe As Boolean, ByVal pozabilansowe As Boolean, ByVal rozrachunkowe As Boolean, ByVal Original_id_konto_syntetyczne As Integer, ByVal Original_id_okres_bilansowy As Integer, ByVal Original_konto_syntetyczne As String, ByVal Original_nazwa_konta_syntetycznego As String, ByVal Original_bilansowe As Boolean, ByVal Original_wynikowe As Boolean, ByVal Original_pozabilansowe As Boolean, ByVal Original_rozrachunkowe As Boolean) As Integer
            Return Me.Update(id_okres_bilansowy, konto_syntetyczne, nazwa_konta_syntetycznego, bilansowe, wynikowe, pozabilansowe, rozrachunkowe, Original_id_konto_syntetyczne, Original_id_okres_bilansowy, Original_konto_syntetyczne, Original_nazwa_konta_syntetycznego, Original_bilansowe, Original_wynikowe, Original_pozabilansowe, Original_rozrachunkowe, Original_id_konto_syntetyczne)
        End Function
    End Class
    
End Namespace
