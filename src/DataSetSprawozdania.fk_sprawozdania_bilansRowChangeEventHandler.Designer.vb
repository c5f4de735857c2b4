Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_bilansRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_bilansRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_pit5_2009RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_pit5_2009RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_pit5l_2009RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_pit5l_2009RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_vat7_2009RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_vat7_2009RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_vat7_2010RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_vat7_2010RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_vat7_2011RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_vat7_2011RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_vat7_2013RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_vat7_2013RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_vat7_2013_2RowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_vat7_2013_2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowkiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_rzskRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_rzskRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_rzspRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_rzspRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_sprawozdania_symboleRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_sprawozdania_symboleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub fk_znakRowChangeEventHandler(ByVal sender As Object, ByVal e As fk_znakRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub sprawozdaniaRowChangeEventHandler(ByVal sender As Object, ByVal e As sprawozdaniaRowChangeEvent)
    
    Partial Public Class fk_sprawozdania_funkcja_vat7_2013RowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class fk_sprawozdania_funkcja_vat7_2013_2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As fk_sprawozdania_funkcja_vat7_2013_2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As fk_sprawozdania_funkcja_vat7_2013_2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As fk_sprawozdania_funkcja_vat7_2013_2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class

Namespace DataSetSprawozdaniaTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_sprawozdania_rzskTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "fk_sprawozdania_rzsk"
            tableMapping.ColumnMappings.Add("p1_naglowek", "p1_naglowek")
            tableMapping.ColumnMappings.Add("p1_Aa", "p1_Aa")
            tableMapping.ColumnMappings.Add("p1_A1", "p1_A1")
            tableMapping.ColumnMappings.Add("p1_A2", "p1_A2")
            tableMapping.ColumnMappings.Add("p1_Ba", "p1_Ba")
            tableMapping.ColumnMappings.Add("p1_B1", "p1_B1")
            tableMapping.ColumnMappings.Add("p1_B2", "p1_B2")
            tableMapping.ColumnMappings.Add("p1_D", "p1_D")
            tableMapping.ColumnMappings.Add("p1_E", "p1_E")
            tableMapping.ColumnMappings.Add("p1_G1", "p1_G1")
            tableMapping.ColumnMappings.Add("p1_G2", "p1_G2")
            tableMapping.ColumnMappings.Add("p1_G3", "p1_G3")
            tableMapping.ColumnMappings.Add("p1_H1", "p1_H1")
            tableMapping.ColumnMappings.Add("p1_H2", "p1_H2")
            tableMapping.ColumnMappings.Add("p1_H3", "p1_H3")
            tableMapping.ColumnMappings.Add("p1_J1", "p1_J1")
            tableMapping.ColumnMappings.Add("p1_J1a", "p1_J1a")
            tableMapping.ColumnMappings.Add("p1_J2", "p1_J2")
            tableMapping.ColumnMappings.Add("p1_J2a", "p1_J2a")
            tableMapping.ColumnMappings.Add("p1_J3", "p1_J3")
            tableMapping.ColumnMappings.Add("p1_J4", "p1_J4")
            tableMapping.ColumnMappings.Add("p1_J5", "p1_J5")
            tableMapping.ColumnMappings.Add("p1_K1", "p1_K1")
            tableMapping.ColumnMappings.Add("p1_K1a", "p1_K1a")
            tableMapping.ColumnMappings.Add("p1_K2", "p1_K2")
            tableMapping.ColumnMappings.Add("p1_K3", "p1_K3")
            tableMapping.ColumnMappings.Add("p1_K4", "p1_K4")
            tableMapping.ColumnMappings.Add("p1_M1", "p1_M1")
            tableMapping.ColumnMappings.Add("p1_M2", "p1_M2")
            tableMapping.ColumnMappings.Add("p1_O", "p1_O")
            tableMapping.ColumnMappings.Add("p1_P", "p1_P")
            tableMapping.ColumnMappings.Add("p1_A", "p1_A")
            tableMapping.ColumnMappings.Add("p1_B", "p1_B")
            tableMapping.ColumnMappings.Add("p1_C", "p1_C")
            tableMapping.ColumnMappings.Add("p1_F", "p1_F")
            tableMapping.ColumnMappings.Add("p1_G", "p1_G")
            tableMapping.ColumnMappings.Add("p1_H", "p1_H")
            tableMapping.ColumnMappings.Add("p1_I", "p1_I")
            tableMapping.ColumnMappings.Add("p1_J", "p1_J")
            tableMapping.ColumnMappings.Add("p1_K", "p1_K")
            tableMapping.ColumnMappings.Add("p1_M", "p1_M")
            tableMapping.ColumnMappings.Add("p1_L", "p1_L")
            tableMapping.ColumnMappings.Add("p1_N", "p1_N")
            tableMapping.ColumnMappings.Add("p1_R", "p1_R")
            tableMapping.ColumnMappings.Add("p2_naglowek", "p2_naglowek")
            tableMapping.ColumnMappings.Add("p2_Aa", "p2_Aa")
            tableMapping.ColumnMappings.Add("p2_A1", "p2_A1")
            tableMapping.ColumnMappings.Add("p2_A2", "p2_A2")
            tableMapping.ColumnMappings.Add("p2_Ba", "p2_Ba")
            tableMapping.ColumnMappings.Add("p2_B1", "p2_B1")
            tableMapping.ColumnMappings.Add("p2_B2", "p2_B2")
            tableMapping.ColumnMappings.Add("p2_D", "p2_D")
            tableMapping.ColumnMappings.Add("p2_E", "p2_E")
            tableMapping.ColumnMappings.Add("p2_G1", "p2_G1")
            tableMapping.ColumnMappings.Add("p2_G2", "p2_G2")
            tableMapping.ColumnMappings.Add("p2_G3", "p2_G3")
            tableMapping.ColumnMappings.Add("p2_H1", "p2_H1")
            tableMapping.ColumnMappings.Add("p2_H2", "p2_H2")
            tableMapping.ColumnMappings.Add("p2_H3", "p2_H3")
            tableMapping.ColumnMappings.Add("p2_J1", "p2_J1")
            tableMapping.ColumnMappings.Add("p2_J1a", "p2_J1a")
            tableMapping.ColumnMappings.Add("p2_J2", "p2_J2")
            tableMapping.ColumnMappings.Add("p2_J2a", "p2_J2a")
            tableMapping.ColumnMappings.Add("p2_J3", "p2_J3")
            tableMapping.ColumnMappings.Add("p2_J4", "p2_J4")
            tableMapping.ColumnMappings.Add("p2_J5", "p2_J5")
            tableMapping.ColumnMappings.Add("p2_K1", "p2_K1")
            tableMapping.ColumnMappings.Add("p2_K1a", "p2_K1a")
            tableMapping.ColumnMappings.Add("p2_K2", "p2_K2")
            tableMapping.ColumnMappings.Add("p2_K3", "p2_K3")
            tableMapping.ColumnMappings.Add("p2_K4", "p2_K4")
            tableMapping.ColumnMappings.Add("p2_M1", "p2_M1")
            tableMapping.ColumnMappings.Add("p2_M2", "p2_M2")
            tableMapping.ColumnMappings.Add("p2_O", "p2_O")
            tableMapping.ColumnMappings.Add("p2_P", "p2_P")
            tableMapping.ColumnMappings.Add("p2_A", "p2_A")
            tableMapping.ColumnMappings.Add("p2_B", "p2_B")
            tableMapping.ColumnMappings.Add("p2_C", "p2_C")
            tableMapping.ColumnMappings.Add("p2_F", "p2_F")
            tableMapping.ColumnMappings.Add("p2_G", "p2_G")
            tableMapping.ColumnMappings.Add("p2_H", "p2_H")
            tableMapping.ColumnMappings.Add("p2_I", "p2_I")
            tableMapping.ColumnMappings.Add("p2_J", "p2_J")
            tableMapping.ColumnMappings.Add("p2_K", "p2_K")
            tableMapping.ColumnMappings.Add("p2_M", "p2_M")
            tableMapping.ColumnMappings.Add("p2_L", "p2_L")
            tableMapping.ColumnMappings.Add("p2_N", "p2_N")
            tableMapping.ColumnMappings.Add("p2_R", "p2_R")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.sigmapiw_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.fk_sprawozdania_rzsk"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_rzskDataTable, ByVal id_okres_bilansowy1 As Global.System.Nullable(Of Integer), ByVal id_okres1 As Global.System.Nullable(Of Integer), ByVal id_okres_bilansowy2 As Global.System.Nullable(Of Integer), ByVal id_okres2 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (id_okres_bilansowy1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres_bilansowy1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (id_okres1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_okres1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (id_okres_bilansowy2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(id_okres_bilansowy2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (id_okres2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(id_okres2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy1 As Global.System.Nullable(Of Integer), ByVal id_okres1 As Global.System.Nullable(Of Integer), ByVal id_okres_bilansowy2 As Global.System.Nullable(Of Integer), ByVal id_okres2 As Global.System.Nullable(Of Integer)) As DataSetSprawozdania.fk_sprawozdania_rzskDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (id_okres_bilansowy1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres_bilansowy1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (id_okres1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_okres1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (id_okres_bilansowy2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(id_okres_bilansowy2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (id_okres2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(id_okres2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_rzskDataTable = New DataSetSprawozdania.fk_sprawozdania_rzskDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            For i = 0 To Me.CommandCollection.Length - 1 Step 1
                Me._commandCollection(i).CommandTimeout = par_Connectiontimeout
            Next
        End Sub
    End Class
    
End Namespace
