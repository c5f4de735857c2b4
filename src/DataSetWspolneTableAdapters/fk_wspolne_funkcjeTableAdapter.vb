' Wraps one fill query and ten scalar SQL Server function calls behind typed methods, all sharing
' one lazily created SqlConnection. The Connection, Adapter and CommandCollection properties each
' build their object the first time they are read. The first call to any public method therefore
' creates the connection from the application setting, then eleven commands, each bound to that
' connection. Each scalar method picks its command by a fixed array index, fills the parameters by
' position, opens the connection only if it is not already open, runs ExecuteScalar, and closes
' the connection again only if it found it Closed. Fill_pusty is the only member that uses the
' data adapter and its table mapping.
Option Strict Off
Option Explicit On

Namespace DataSetWspolneTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class fk_wspolne_funkcjeTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on the first read of Adapter, not in the constructor. Only Fill_pusty sets its
        ''' SelectCommand; the Connection setter touches its insert, delete and update commands.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Stays Nothing until the Connection getter runs InitConnection or a caller uses the
        ''' setter. Each command keeps its own reference to the connection, so changing this field
        ''' without going through the setter would leave the commands on the old connection.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Holds eleven commands, indexes 0 to 10, built once by InitCommandCollection. Each public
        ''' method is hard-wired to one index, so reordering or inserting entries would make methods
        ''' run the wrong SQL with mismatched parameters.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Only Fill_pusty reads this flag; the scalar methods ignore it.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' Defaults to clearing, so on a new instance Fill_pusty replaces the table's rows
            ' instead of appending to them.
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read runs InitAdapter and later reads return the same instance, so the
                ' table mapping is added exactly once.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The first read builds a connection from the application setting without opening
                ' it; the query methods open it on demand.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                ' The field is assigned before the Adapter and CommandCollection reads below. If
                ' the commands do not exist yet, InitCommandCollection reads Connection and picks
                ' up this new value, and the loop then assigns the same value again harmlessly.
                Me._connection = value
                ' InitAdapter sets none of the insert, delete or update commands, so these three
                ' checks only act if such a command has been placed on the adapter.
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
                ' CommandCollection.Length is 11, so indexes 0 through 10 are each repointed to
                ' the new connection; the Nothing check skips any empty slot.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Because InitCommandCollection reads Me.Connection, the first read here also
                ' forces the connection to be created if it does not exist yet.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' A SELECT's result set arrives under the default source table name "Table". This
            ' mapping sends those rows into the dataset table fk_wspolne_funkcje, so Fill can load
            ' the typed table directly.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "fk_wspolne_funkcje"
            ' Maps the single column wynik, which command 0 produces with SELECT 0 AS wynik; a
            ' result column with any other name would not match this mapping.
            tableMapping.ColumnMappings.Add("wynik", "wynik")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the project settings. Changing that setting changes
            ' the database used by every command in this class, unless a caller assigns Connection
            ' first.
            Me._connection.ConnectionString = Global.VelveZo.My.MySettings.Default.brivefen_fkd_firmaConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitCommandCollection()
            ' VB array bounds are inclusive, so the upper bound 10 gives eleven slots, 0 to 10,
            ' one for each command built below.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(10) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Me.Connection runs InitConnection on first use, so all eleven commands share
            ' one connection object.
            Me._commandCollection(0).Connection = Me.Connection
            ' Command 0 calls no database object; it returns one row with wynik = 0 and is used
            ' only by Fill_pusty.
            Me._commandCollection(0).CommandText = "SELECT 0 AS wynik"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Command 1 calls a scalar function with three parameters. The wrapper methods assign
            ' values by position, not by name, so the order of the Add calls must match each
            ' method's argument order.
            Me._commandCollection(1).CommandText = "SELECT dbo.fk_uprawnienia_do_dziennika_by_id(@uzytkownik,@id_okres_bilansowy,@id_d" & _
                "ziennik)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Arguments in order: name, SqlDbType, size (1024 characters for VarChar), direction,
            ' precision and scale (both 0), source column and row version (relevant only to
            ' adapter updates), the null-mapping flag, an initial value of Nothing, and three
            ' empty XML schema names.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uzytkownik", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' All three parameters of command 1 are VarChar, so id_okres_bilansowy and id_dziennik
            ' are sent as text here, while commands 3 onward send id_okres_bilansowy as Int.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dziennik", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Command 2 takes two VarChar parameters: uzytkownik at position 0 and symbol_funkcji
            ' at position 1.
            Me._commandCollection(2).CommandText = "SELECT dbo.fk_uprawnienia_do_formularza(@uzytkownik,@symbol_funkcji)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uzytkownik", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@symbol_funkcji", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Command 3 mixes types: position 0 is VarChar, position 1 is Int, position 2 is
            ' VarChar. Its wrapper is named fk_uprawnienia_do_konta, while its SQL calls
            ' fk_uprawnienia_do_konta_ksiegowego.
            Me._commandCollection(3).CommandText = "SELECT dbo.fk_uprawnienia_do_konta_ksiegowego(@uzytkownik,@id_okres_bilansowy,@ko" & _
                "nto)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uzytkownik", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The size 0 passed for Int does not limit the value, because Int is a fixed-length
            ' type.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Commands 4, 5, 7 and 8 share the same parameter pair, Int then VarChar in that
            ' order, and differ only in the function they call.
            Me._commandCollection(4).CommandText = "SELECT dbo.fk_wspolne_czy_istnieje_tylko_jedno_konto(@id_okres_bilansowy,@konto)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "select dbo.fk_wspolne_czy_konto_jest_rozrachunkowe(@id_okres_bilansowy,@konto)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Commands 6 and 9 each take a single Int named @id_okres.
            Me._commandCollection(6).CommandText = "SELECT dbo.fk_wspolne_pierwszy_dzien_okresu(@id_okres)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "select dbo.fk_wspolne_podaj_id_konta(@id_okres_bilansowy,@konto)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "select dbo.fk_wspolne_podaj_id_konta_rozrachunkowego(@id_okres_bilansowy,@konto)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT dbo.fk_wspolne_stan_okresu(@id_okres)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Command 10 takes a single Int named @id_okres_bilansowy, the same Int typing used by
            ' commands 3, 4, 5, 7 and 8.
            Me._commandCollection(10).CommandText = "SELECT dbo.fk_wspolne_stan_okresu_bilansowego(@id_okres_bilansowy)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill_pusty(ByVal dataTable As DataSetWspolne.fk_wspolne_funkcjeDataTable) As Integer
            ' Points the shared adapter at command 0 on every call. Only this method assigns
            ' SelectCommand, so it is command 0 whenever Fill runs.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The SELECT yields one row, so a call on an emptied table leaves exactly that row.
            ' With ClearBeforeFill set to False, rows from earlier calls remain alongside the new
            ' one.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill opens the connection itself if it is closed and restores that state afterwards;
            ' it returns the number of rows added, here 1.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_uprawnienia_do_dziennika_by_id(ByVal uzytkownik As String, ByVal id_okres_bilansowy As String, ByVal id_dziennik As String) As Object
            ' Parameter values stay on the shared command object between calls, so each call
            ' overwrites all three values before executing.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            ' A Nothing argument throws before any database access. An empty string passes the
            ' check and is sent as an empty VarChar.
            If (uzytkownik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("uzytkownik")
            Else
                command.Parameters(0).Value = CType(uzytkownik, String)
            End If
            If (id_okres_bilansowy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("id_okres_bilansowy")
            Else
                command.Parameters(1).Value = CType(id_okres_bilansowy, String)
            End If
            If (id_dziennik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("id_dziennik")
            Else
                command.Parameters(2).Value = CType(id_dziennik, String)
            End If
            ' Records whether the connection was Closed so the Finally block can restore that
            ' state.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Open is a flag within ConnectionState, and the And mask tests only that bit. A state
            ' such as Open combined with Fetching therefore counts as open, and Open is not called
            ' again.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar returns the first column of the first row, or Nothing when the
                ' query returns no rows.
                returnValue = command.ExecuteScalar
            Finally
                ' Closes the connection only if this method opened it from the Closed state. A
                ' connection the caller had opened stays open, including when ExecuteScalar
                ' throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' A SQL NULL arrives as DBNull. Both DBNull and Nothing are returned as Nothing, so
            ' callers test for a single "no value" case.
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                ' Returns the value as whatever .NET type the provider produced, for example
                ' Integer for an int result, so callers must cast it themselves.
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_uprawnienia_do_formularza(ByVal uzytkownik As String, ByVal symbol_funkcji As String) As Object
            ' Uses command 2 with uzytkownik at position 0 and symbol_funkcji at position 1. The
            ' open, execute, close and null-mapping steps match fk_uprawnienia_do_dziennika_by_id.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (uzytkownik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("uzytkownik")
            Else
                command.Parameters(0).Value = CType(uzytkownik, String)
            End If
            ' Both strings are checked before the connection is touched, so a Nothing
            ' symbol_funkcji fails without a database round trip.
            If (symbol_funkcji Is Nothing) Then
                Throw New Global.System.ArgumentNullException("symbol_funkcji")
            Else
                command.Parameters(1).Value = CType(symbol_funkcji, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' A SqlException raised by the database function reaches the caller after the
                ' Finally block has restored the connection state.
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_uprawnienia_do_konta(ByVal uzytkownik As String, ByVal id_okres_bilansowy As Integer, ByVal konto As String) As String
            ' Runs command 3; its three parameters take uzytkownik, id_okres_bilansowy and konto,
            ' in that order.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (uzytkownik Is Nothing) Then
                Throw New Global.System.ArgumentNullException("uzytkownik")
            Else
                command.Parameters(0).Value = CType(uzytkownik, String)
            End If
            ' An Integer cannot be Nothing, so only the two string arguments are checked. The
            ' value is stored in the Int parameter without conversion.
            command.Parameters(1).Value = CType(id_okres_bilansowy, Integer)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                command.Parameters(2).Value = CType(konto, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                ' Unlike the other scalar methods, this one returns String, converting the scalar
                ' with CType. A NULL or empty result still yields Nothing, not an empty string.
                Return CType(returnValue, String)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_wspolne_czy_istnieje_tylko_jedno_konto(ByVal id_okres_bilansowy As Integer, ByVal konto As String) As Object
            ' Uses command 4: id_okres_bilansowy goes to position 0 and konto to position 1,
            ' matching the Int-then-VarChar order of that command's Add calls.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(id_okres_bilansowy, Integer)
            ' Passing Nothing for konto throws ArgumentNullException, while passing "" sends an
            ' empty VarChar to the function.
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                command.Parameters(1).Value = CType(konto, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                ' The result is returned untyped; interpreting it is left to the caller.
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_wspolne_czy_konto_jest_rozrachunkowe(ByVal id_okres_bilansowy As Integer, ByVal konto As String) As Object
            ' Uses the same parameter layout as fk_wspolne_czy_istnieje_tylko_jedno_konto, but is
            ' bound to command 5, which calls a different database function.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(id_okres_bilansowy, Integer)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                command.Parameters(1).Value = CType(konto, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                ' After an exception, a connection this method opened is still closed here, so a
                ' failed call does not leave it open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_wspolne_pierwszy_dzien_okresu(ByVal id_okres As Integer) As Object
            ' Command 6 takes only an Integer, so no argument can raise ArgumentNullException; the
            ' first possible failure is opening the connection.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(id_okres, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                ' For example, if the function returns NULL for a given id_okres, this method
                ' returns Nothing rather than DBNull.Value.
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_wspolne_podaj_id_konta(ByVal id_okres_bilansowy As Integer, ByVal konto As String) As Object
            ' Bound to command 7; id_okres_bilansowy is sent as Int at position 0 and konto as
            ' VarChar at position 1.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(id_okres_bilansowy, Integer)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                command.Parameters(1).Value = CType(konto, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' If the function finds no match and returns NULL, the mapping below turns that
                ' into Nothing for the caller.
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_wspolne_podaj_id_konta_rozrachunkowego(ByVal id_okres_bilansowy As Integer, ByVal konto As String) As Object
            ' Bound to command 8 with the same Int-then-VarChar parameter pair as command 7; only
            ' the called function differs.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            command.Parameters(0).Value = CType(id_okres_bilansowy, Integer)
            If (konto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("konto")
            Else
                command.Parameters(1).Value = CType(konto, String)
            End If
            ' The state is read before opening, so a connection that was already open is neither
            ' reopened nor closed by this call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_wspolne_stan_okresu(ByVal id_okres As Integer) As Object
            ' Command 9 takes the single Int @id_okres, the same parameter shape as command 6, but
            ' calls a different function.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
            command.Parameters(0).Value = CType(id_okres, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                ' Returns Nothing for both an empty result and a NULL, so the two cases cannot be
                ' told apart from the return value.
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function fk_wspolne_stan_okresu_bilansowego(ByVal id_okres_bilansowy As Integer) As Object
            ' The last command, index 10, takes the single Int @id_okres_bilansowy; its index is
            ' the array's upper bound, so adding a command after it would require enlarging the
            ' array in InitCommandCollection.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(10)
            command.Parameters(0).Value = CType(id_okres_bilansowy, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                ' Restores the Closed state only when the method itself opened the connection, so
                ' repeated calls on a closed connection each open and close it once.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function
    End Class

End Namespace
