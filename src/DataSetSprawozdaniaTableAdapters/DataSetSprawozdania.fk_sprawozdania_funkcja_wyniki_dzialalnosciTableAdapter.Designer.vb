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
    Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosciTableAdapter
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
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_wyniki_dzialalnosci"
            tableMapping.ColumnMappings.Add("miesiac", "miesiac")
            tableMapping.ColumnMappings.Add("rok", "rok")
            tableMapping.ColumnMappings.Add("p1_A1", "p1_A1")
            tableMapping.ColumnMappings.Add("p1_A2", "p1_A2")
            tableMapping.ColumnMappings.Add("p1_A3", "p1_A3")
            tableMapping.ColumnMappings.Add("p1_A4", "p1_A4")
            tableMapping.ColumnMappings.Add("p1_A5", "p1_A5")
            tableMapping.ColumnMappings.Add("p1_A6", "p1_A6")
            tableMapping.ColumnMappings.Add("p1_A7", "p1_A7")
            tableMapping.ColumnMappings.Add("p1_A8", "p1_A8")
            tableMapping.ColumnMappings.Add("p2_A1", "p2_A1")
            tableMapping.ColumnMappings.Add("p2_A2", "p2_A2")
            tableMapping.ColumnMappings.Add("p2_A3", "p2_A3")
            tableMapping.ColumnMappings.Add("p2_A4", "p2_A4")
            tableMapping.ColumnMappings.Add("p2_A5", "p2_A5")
            tableMapping.ColumnMappings.Add("p2_A6", "p2_A6")
            tableMapping.ColumnMappings.Add("p2_A7", "p2_A7")
            tableMapping.ColumnMappings.Add("p2_A8", "p2_A8")
            tableMapping.ColumnMappings.Add("p1_B1", "p1_B1")
            tableMapping.ColumnMappings.Add("p1_B2", "p1_B2")
            tableMapping.ColumnMappings.Add("p1_B3", "p1_B3")
            tableMapping.ColumnMappings.Add("p1_B4", "p1_B4")
            tableMapping.ColumnMappings.Add("p1_B6", "p1_B6")
            tableMapping.ColumnMappings.Add("p2_B1", "p2_B1")
            tableMapping.ColumnMappings.Add("p2_B2", "p2_B2")
            tableMapping.ColumnMappings.Add("p2_B3", "p2_B3")
            tableMapping.ColumnMappings.Add("p2_B4", "p2_B4")
            tableMapping.ColumnMappings.Add("p2_B6", "p2_B6")
            tableMapping.ColumnMappings.Add("p1_C1", "p1_C1")
            tableMapping.ColumnMappings.Add("p1_C2", "p1_C2")
            tableMapping.ColumnMappings.Add("p1_C3", "p1_C3")
            tableMapping.ColumnMappings.Add("p1_C4", "p1_C4")
            tableMapping.ColumnMappings.Add("p1_C5", "p1_C5")
            tableMapping.ColumnMappings.Add("p1_C6", "p1_C6")
            tableMapping.ColumnMappings.Add("p1_C7", "p1_C7")
            tableMapping.ColumnMappings.Add("p2_C1", "p2_C1")
            tableMapping.ColumnMappings.Add("p2_C2", "p2_C2")
            tableMapping.ColumnMappings.Add("p2_C3", "p2_C3")
            tableMapping.ColumnMappings.Add("p2_C4", "p2_C4")
            tableMapping.ColumnMappings.Add("p2_C5", "p2_C5")
            tableMapping.ColumnMappings.Add("p2_C6", "p2_C6")
            tableMapping.ColumnMappings.Add("p2_C7", "p2_C7")
            tableMapping.ColumnMappings.Add("p0_D0", "p0_D0")
            tableMapping.ColumnMappings.Add("p0_D1", "p0_D1")
            tableMapping.ColumnMappings.Add("p0_D2", "p0_D2")
            tableMapping.ColumnMappings.Add("p0_D3", "p0_D3")
            tableMapping.ColumnMappings.Add("p0_D4", "p0_D4")
            tableMapping.ColumnMappings.Add("p0_D5", "p0_D5")
            tableMapping.ColumnMappings.Add("p0_D6", "p0_D6")
            tableMapping.ColumnMappings.Add("p0_D7", "p0_D7")
            tableMapping.ColumnMappings.Add("p0_D8", "p0_D8")
            tableMapping.ColumnMappings.Add("p0_D9", "p0_D9")
            tableMapping.ColumnMappings.Add("p0_D10", "p0_D10")
            tableMapping.ColumnMappings.Add("p0_D11", "p0_D11")
            tableMapping.ColumnMappings.Add("p0_D12", "p0_D12")
            tableMapping.ColumnMappings.Add("p0_D13", "p0_D13")
            tableMapping.ColumnMappings.Add("p0_D14", "p0_D14")
            tableMapping.ColumnMappings.Add("p0_D15", "p0_D15")
            tableMapping.ColumnMappings.Add("p0_D16", "p0_D16")
            tableMapping.ColumnMappings.Add("p0_D17", "p0_D17")
            tableMapping.ColumnMappings.Add("p0_D18", "p0_D18")
            tableMapping.ColumnMappings.Add("p0_D19", "p0_D19")
            tableMapping.ColumnMappings.Add("p0_D20", "p0_D20")
            tableMapping.ColumnMappings.Add("p0_D21", "p0_D21")
            tableMapping.ColumnMappings.Add("p0_D22", "p0_D22")
            tableMapping.ColumnMappings.Add("p0_D23", "p0_D23")
            tableMapping.ColumnMappings.Add("p0_D24", "p0_D24")
            tableMapping.ColumnMappings.Add("p0_D25", "p0_D25")
            tableMapping.ColumnMappings.Add("p1_D1", "p1_D1")
            tableMapping.ColumnMappings.Add("p1_D2", "p1_D2")
            tableMapping.ColumnMappings.Add("p1_D3", "p1_D3")
            tableMapping.ColumnMappings.Add("p1_D4", "p1_D4")
            tableMapping.ColumnMappings.Add("p1_D5", "p1_D5")
            tableMapping.ColumnMappings.Add("p1_D6", "p1_D6")
            tableMapping.ColumnMappings.Add("p1_D7", "p1_D7")
            tableMapping.ColumnMappings.Add("p1_D8", "p1_D8")
            tableMapping.ColumnMappings.Add("p1_D9", "p1_D9")
            tableMapping.ColumnMappings.Add("p1_D10", "p1_D10")
            tableMapping.ColumnMappings.Add("p1_D11", "p1_D11")
            tableMapping.ColumnMappings.Add("p1_D12", "p1_D12")
            tableMapping.ColumnMappings.Add("p1_D13", "p1_D13")
            tableMapping.ColumnMappings.Add("p1_D14", "p1_D14")
            tableMapping.ColumnMappings.Add("p1_D15", "p1_D15")
            tableMapping.ColumnMappings.Add("p1_D16", "p1_D16")
            tableMapping.ColumnMappings.Add("p1_D17", "p1_D17")
            tableMapping.ColumnMappings.Add("p1_D18", "p1_D18")
            tableMapping.ColumnMappings.Add("p1_D19", "p1_D19")
            tableMapping.ColumnMappings.Add("p1_D20", "p1_D20")
            tableMapping.ColumnMappings.Add("p1_D21", "p1_D21")
            tableMapping.ColumnMappings.Add("p1_D22", "p1_D22")
            tableMapping.ColumnMappings.Add("p1_D23", "p1_D23")
            tableMapping.ColumnMappings.Add("p1_D24", "p1_D24")
            tableMapping.ColumnMappings.Add("p1_D25", "p1_D25")
            tableMapping.ColumnMappings.Add("p2_D1", "p2_D1")
            tableMapping.ColumnMappings.Add("p2_D2", "p2_D2")
            tableMapping.ColumnMappings.Add("p2_D3", "p2_D3")
            tableMapping.ColumnMappings.Add("p2_D4", "p2_D4")
            tableMapping.ColumnMappings.Add("p2_D5", "p2_D5")
            tableMapping.ColumnMappings.Add("p2_D6", "p2_D6")
            tableMapping.ColumnMappings.Add("p2_D7", "p2_D7")
            tableMapping.ColumnMappings.Add("p2_D8", "p2_D8")
            tableMapping.ColumnMappings.Add("p2_D9", "p2_D9")
            tableMapping.ColumnMappings.Add("p2_D10", "p2_D10")
            tableMapping.ColumnMappings.Add("p2_D11", "p2_D11")
            tableMapping.ColumnMappings.Add("p2_D12", "p2_D12")
            tableMapping.ColumnMappings.Add("p2_D13", "p2_D13")
            tableMapping.ColumnMappings.Add("p2_D14", "p2_D14")
            tableMapping.ColumnMappings.Add("p2_D15", "p2_D15")
            tableMapping.ColumnMappings.Add("p2_D16", "p2_D16")
            tableMapping.ColumnMappings.Add("p2_D17", "p2_D17")
            tableMapping.ColumnMappings.Add("p2_D18", "p2_D18")
            tableMapping.ColumnMappings.Add("p2_D19", "p2_D19")
            tableMapping.ColumnMappings.Add("p2_D20", "p2_D20")
            tableMapping.ColumnMappings.Add("p2_D21", "p2_D21")
            tableMapping.ColumnMappings.Add("p2_D22", "p2_D22")
            tableMapping.ColumnMappings.Add("p2_D23", "p2_D23")
            tableMapping.ColumnMappings.Add("p2_D24", "p2_D24")
            tableMapping.ColumnMappings.Add("p2_D25", "p2_D25")
            tableMapping.ColumnMappings.Add("opis", "opis")
            tableMapping.ColumnMappings.Add("p0_naglowek", "p0_naglowek")
            tableMapping.ColumnMappings.Add("p1_naglowek", "p1_naglowek")
            tableMapping.ColumnMappings.Add("p2_naglowek", "p2_naglowek")
            tableMapping.ColumnMappings.Add("p1_B5", "p1_B5")
            tableMapping.ColumnMappings.Add("p2_B5", "p2_B5")
            tableMapping.ColumnMappings.Add("p1_D99", "p1_D99")
            tableMapping.ColumnMappings.Add("p2_D99", "p2_D99")
            tableMapping.ColumnMappings.Add("p1_B7", "p1_B7")
            tableMapping.ColumnMappings.Add("p2_B7", "p2_B7")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT miesiac, rok, p1_A1, p1_A2, p1_A3, p1_A4, p1_A5, p1_A6, p1_A7, p1_A8, p2_"& _ 
                "A1, p2_A2, p2_A3, p2_A4, p2_A5, p2_A6, p2_A7, p2_A8, p1_B1, p1_B2, p1_B3, p1_B4, "& _ 
                "p1_B6, p2_B1, p2_B2, p2_B3, p2_B4, p2_B6, p1_C1, p1_C2, p1_C3, p1_C4, p1_C5, p1_C"& _ 
                "6, p1_C7, p2_C1, p2_C2, p2_C3, p2_C4, p2_C5, p2_C6, p2_C7, p0_D0, p0_D1, p0_D2, "& _ 
                "p0_D3, p0_D4, p0_D5, p0_D6, p0_D7, p0_D8, p0_D9, p0_D10, p0_D11, p0_D12, p0_D13, "& _ 
                "p0_D14, p0_D15, p0_D16, p0_D17, p0_D18, p0_D19, p0_D20, p0_D21, p0_D22, p0_D23, "& _ 
                "p0_D24, p0_D25, p1_D1, p1_D2, p1_D3, p1_D4, p1_D5, p1_D6, p1_D7, p1_D8, p1_D9, p"& _ 
                "1_D10, p1_D11, p1_D12, p1_D13, p1_D14, p1_D15, p1_D16, p1_D17, p1_D18, p1_D19, p"& _ 
                "1_D20, p1_D21, p1_D22, p1_D23, p1_D24, p1_D25, p2_D1, p2_D2, p2_D3, p2_D4, p2_D5"& _ 
                ", p2_D6, p2_D7, p2_D8, p2_D9, p2_D10, p2_D11, p2_D12, p2_D13, p2_D14, p2_D15, p2"& _ 
                "_D16, p2_D17, p2_D18, p2_D19, p2_D20, p2_D21, p2_D22, p2_D23, p2_D24, p2_D25, op"& _ 
                "is, p0_naglowek, p1_naglowek, p2_naglowek, p1_B5, p2_B5, p1_D99, p2_D99, p1_B7, "& _ 
                "p2_B7 FROM dbo.fk_sprawozdania_funkcja_wyniki_dzialalnosci(@id_okres_bilansowy, "& _ 
                "@id_okres, @grupa, @placowka)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@grupa", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@placowka", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal grupa As String, ByVal placowka As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (grupa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("grupa")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(grupa,String)
            End If
            If (placowka Is Nothing) Then
                Throw New Global.System.ArgumentNullException("placowka")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(placowka,String)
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
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer, ByVal grupa As String, ByVal placowka As String) As DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (grupa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("grupa")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(grupa,String)
            End If
            If (placowka Is Nothing) Then
                Throw New Global.System.ArgumentNullException("placowka")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(placowka,String)
            End If
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable()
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
    Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter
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
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy"
            tableMapping.ColumnMappings.Add("grupa", "grupa")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT grupa FROM dbo.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy()"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
