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
    Public Class fk_sprawozdania_bilansTableAdapter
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
            tableMapping.DataSetTable = "fk_sprawozdania_bilans"
            tableMapping.ColumnMappings.Add("p1_naglowek", "p1_naglowek")
            tableMapping.ColumnMappings.Add("p1_Akt_AI1", "p1_Akt_AI1")
            tableMapping.ColumnMappings.Add("p1_Akt_AI2", "p1_Akt_AI2")
            tableMapping.ColumnMappings.Add("p1_Akt_AI3", "p1_Akt_AI3")
            tableMapping.ColumnMappings.Add("p1_Akt_AI4", "p1_Akt_AI4")
            tableMapping.ColumnMappings.Add("p1_Akt_AII1a", "p1_Akt_AII1a")
            tableMapping.ColumnMappings.Add("p1_Akt_AII1b", "p1_Akt_AII1b")
            tableMapping.ColumnMappings.Add("p1_Akt_AII1c", "p1_Akt_AII1c")
            tableMapping.ColumnMappings.Add("p1_Akt_AII1d", "p1_Akt_AII1d")
            tableMapping.ColumnMappings.Add("p1_Akt_AII1e", "p1_Akt_AII1e")
            tableMapping.ColumnMappings.Add("p1_Akt_AII2", "p1_Akt_AII2")
            tableMapping.ColumnMappings.Add("p1_Akt_AII3", "p1_Akt_AII3")
            tableMapping.ColumnMappings.Add("p1_Akt_AIII1", "p1_Akt_AIII1")
            tableMapping.ColumnMappings.Add("p1_Akt_AIII2", "p1_Akt_AIII2")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV1", "p1_Akt_AIV1")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV2", "p1_Akt_AIV2")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3a1", "p1_Akt_AIV3a1")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3a2", "p1_Akt_AIV3a2")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3a3", "p1_Akt_AIV3a3")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3a4", "p1_Akt_AIV3a4")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3b1", "p1_Akt_AIV3b1")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3b2", "p1_Akt_AIV3b2")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3b3", "p1_Akt_AIV3b3")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3b4", "p1_Akt_AIV3b4")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV4", "p1_Akt_AIV4")
            tableMapping.ColumnMappings.Add("p1_Akt_AV1", "p1_Akt_AV1")
            tableMapping.ColumnMappings.Add("p1_Akt_AV2", "p1_Akt_AV2")
            tableMapping.ColumnMappings.Add("p1_Akt_BI1", "p1_Akt_BI1")
            tableMapping.ColumnMappings.Add("p1_Akt_BI2", "p1_Akt_BI2")
            tableMapping.ColumnMappings.Add("p1_Akt_BI3", "p1_Akt_BI3")
            tableMapping.ColumnMappings.Add("p1_Akt_BI4", "p1_Akt_BI4")
            tableMapping.ColumnMappings.Add("p1_Akt_BI5", "p1_Akt_BI5")
            tableMapping.ColumnMappings.Add("p1_Akt_BII1a1", "p1_Akt_BII1a1")
            tableMapping.ColumnMappings.Add("p1_Akt_BII1a2", "p1_Akt_BII1a2")
            tableMapping.ColumnMappings.Add("p1_Akt_BII1b", "p1_Akt_BII1b")
            tableMapping.ColumnMappings.Add("p1_Akt_BII2a1", "p1_Akt_BII2a1")
            tableMapping.ColumnMappings.Add("p1_Akt_BII2a2", "p1_Akt_BII2a2")
            tableMapping.ColumnMappings.Add("p1_Akt_BII2b", "p1_Akt_BII2b")
            tableMapping.ColumnMappings.Add("p1_Akt_BII2c", "p1_Akt_BII2c")
            tableMapping.ColumnMappings.Add("p1_Akt_BII2d", "p1_Akt_BII2d")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1a1", "p1_Akt_BIII1a1")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1a2", "p1_Akt_BIII1a2")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1a3", "p1_Akt_BIII1a3")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1a4", "p1_Akt_BIII1a4")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1b1", "p1_Akt_BIII1b1")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1b2", "p1_Akt_BIII1b2")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1b3", "p1_Akt_BIII1b3")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1b4", "p1_Akt_BIII1b4")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1c1", "p1_Akt_BIII1c1")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1c2", "p1_Akt_BIII1c2")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1c3", "p1_Akt_BIII1c3")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII2", "p1_Akt_BIII2")
            tableMapping.ColumnMappings.Add("p1_Akt_BIV", "p1_Akt_BIV")
            tableMapping.ColumnMappings.Add("p1_Pas_AI", "p1_Pas_AI")
            tableMapping.ColumnMappings.Add("p1_Pas_AII", "p1_Pas_AII")
            tableMapping.ColumnMappings.Add("p1_Pas_AIII", "p1_Pas_AIII")
            tableMapping.ColumnMappings.Add("p1_Pas_AIV", "p1_Pas_AIV")
            tableMapping.ColumnMappings.Add("p1_Pas_AV", "p1_Pas_AV")
            tableMapping.ColumnMappings.Add("p1_Pas_AVI", "p1_Pas_AVI")
            tableMapping.ColumnMappings.Add("p1_Pas_AVII", "p1_Pas_AVII")
            tableMapping.ColumnMappings.Add("p1_Pas_AVIII", "p1_Pas_AVIII")
            tableMapping.ColumnMappings.Add("p1_Pas_AIX", "p1_Pas_AIX")
            tableMapping.ColumnMappings.Add("p1_Pas_BI1", "p1_Pas_BI1")
            tableMapping.ColumnMappings.Add("p1_Pas_BI2a", "p1_Pas_BI2a")
            tableMapping.ColumnMappings.Add("p1_Pas_BI2b", "p1_Pas_BI2b")
            tableMapping.ColumnMappings.Add("p1_Pas_BI3a", "p1_Pas_BI3a")
            tableMapping.ColumnMappings.Add("p1_Pas_BI3b", "p1_Pas_BI3b")
            tableMapping.ColumnMappings.Add("p1_Pas_BII1", "p1_Pas_BII1")
            tableMapping.ColumnMappings.Add("p1_Pas_BII2a", "p1_Pas_BII2a")
            tableMapping.ColumnMappings.Add("p1_Pas_BII2b", "p1_Pas_BII2b")
            tableMapping.ColumnMappings.Add("p1_Pas_BII2c", "p1_Pas_BII2c")
            tableMapping.ColumnMappings.Add("p1_Pas_BII2d", "p1_Pas_BII2d")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII1a1", "p1_Pas_BIII1a1")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII1a2", "p1_Pas_BIII1a2")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII1b", "p1_Pas_BIII1b")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2a", "p1_Pas_BIII2a")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2b", "p1_Pas_BIII2b")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2c", "p1_Pas_BIII2c")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2d1", "p1_Pas_BIII2d1")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2d2", "p1_Pas_BIII2d2")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2e", "p1_Pas_BIII2e")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2f", "p1_Pas_BIII2f")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2g", "p1_Pas_BIII2g")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2h", "p1_Pas_BIII2h")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2i", "p1_Pas_BIII2i")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII3", "p1_Pas_BIII3")
            tableMapping.ColumnMappings.Add("p1_Pas_BIV1", "p1_Pas_BIV1")
            tableMapping.ColumnMappings.Add("p1_Pas_BIV2a", "p1_Pas_BIV2a")
            tableMapping.ColumnMappings.Add("p1_Pas_BIV2b", "p1_Pas_BIV2b")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3a", "p1_Akt_AIV3a")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3b", "p1_Akt_AIV3b")
            tableMapping.ColumnMappings.Add("p1_Akt_BII1a", "p1_Akt_BII1a")
            tableMapping.ColumnMappings.Add("p1_Akt_BII2a", "p1_Akt_BII2a")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1a", "p1_Akt_BIII1a")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1b", "p1_Akt_BIII1b")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1c", "p1_Akt_BIII1c")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII1a", "p1_Pas_BIII1a")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2d", "p1_Pas_BIII2d")
            tableMapping.ColumnMappings.Add("p1_Akt_AII1", "p1_Akt_AII1")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV3", "p1_Akt_AIV3")
            tableMapping.ColumnMappings.Add("p1_Akt_BII1", "p1_Akt_BII1")
            tableMapping.ColumnMappings.Add("p1_Akt_BII2", "p1_Akt_BII2")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII1", "p1_Akt_BIII1")
            tableMapping.ColumnMappings.Add("p1_Pas_BI2", "p1_Pas_BI2")
            tableMapping.ColumnMappings.Add("p1_Pas_BI3", "p1_Pas_BI3")
            tableMapping.ColumnMappings.Add("p1_Pas_BII2", "p1_Pas_BII2")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII1", "p1_Pas_BIII1")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII2", "p1_Pas_BIII2")
            tableMapping.ColumnMappings.Add("p1_Pas_BIV2", "p1_Pas_BIV2")
            tableMapping.ColumnMappings.Add("p1_Akt_AI", "p1_Akt_AI")
            tableMapping.ColumnMappings.Add("p1_Akt_AII", "p1_Akt_AII")
            tableMapping.ColumnMappings.Add("p1_Akt_AIII", "p1_Akt_AIII")
            tableMapping.ColumnMappings.Add("p1_Akt_AIV", "p1_Akt_AIV")
            tableMapping.ColumnMappings.Add("p1_Akt_AV", "p1_Akt_AV")
            tableMapping.ColumnMappings.Add("p1_Akt_BI", "p1_Akt_BI")
            tableMapping.ColumnMappings.Add("p1_Akt_BII", "p1_Akt_BII")
            tableMapping.ColumnMappings.Add("p1_Akt_BIII", "p1_Akt_BIII")
            tableMapping.ColumnMappings.Add("p1_Pas_BI", "p1_Pas_BI")
            tableMapping.ColumnMappings.Add("p1_Pas_BII", "p1_Pas_BII")
            tableMapping.ColumnMappings.Add("p1_Pas_BIII", "p1_Pas_BIII")
            tableMapping.ColumnMappings.Add("p1_Pas_BIV", "p1_Pas_BIV")
            tableMapping.ColumnMappings.Add("p1_Akt_A", "p1_Akt_A")
            tableMapping.ColumnMappings.Add("p1_Akt_B", "p1_Akt_B")
            tableMapping.ColumnMappings.Add("p1_Pas_A", "p1_Pas_A")
            tableMapping.ColumnMappings.Add("p1_Pas_B", "p1_Pas_B")
            tableMapping.ColumnMappings.Add("p1_Akt", "p1_Akt")
            tableMapping.ColumnMappings.Add("p1_Pas", "p1_Pas")
            tableMapping.ColumnMappings.Add("p1_Roznica", "p1_Roznica")
            tableMapping.ColumnMappings.Add("p2_naglowek", "p2_naglowek")
            tableMapping.ColumnMappings.Add("p2_Akt_AI1", "p2_Akt_AI1")
            tableMapping.ColumnMappings.Add("p2_Akt_AI2", "p2_Akt_AI2")
            tableMapping.ColumnMappings.Add("p2_Akt_AI3", "p2_Akt_AI3")
            tableMapping.ColumnMappings.Add("p2_Akt_AI4", "p2_Akt_AI4")
            tableMapping.ColumnMappings.Add("p2_Akt_AII1a", "p2_Akt_AII1a")
            tableMapping.ColumnMappings.Add("p2_Akt_AII1b", "p2_Akt_AII1b")
            tableMapping.ColumnMappings.Add("p2_Akt_AII1c", "p2_Akt_AII1c")
            tableMapping.ColumnMappings.Add("p2_Akt_AII1d", "p2_Akt_AII1d")
            tableMapping.ColumnMappings.Add("p2_Akt_AII1e", "p2_Akt_AII1e")
            tableMapping.ColumnMappings.Add("p2_Akt_AII2", "p2_Akt_AII2")
            tableMapping.ColumnMappings.Add("p2_Akt_AII3", "p2_Akt_AII3")
            tableMapping.ColumnMappings.Add("p2_Akt_AIII1", "p2_Akt_AIII1")
            tableMapping.ColumnMappings.Add("p2_Akt_AIII2", "p2_Akt_AIII2")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV1", "p2_Akt_AIV1")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV2", "p2_Akt_AIV2")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3a1", "p2_Akt_AIV3a1")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3a2", "p2_Akt_AIV3a2")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3a3", "p2_Akt_AIV3a3")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3a4", "p2_Akt_AIV3a4")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3b1", "p2_Akt_AIV3b1")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3b2", "p2_Akt_AIV3b2")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3b3", "p2_Akt_AIV3b3")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3b4", "p2_Akt_AIV3b4")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV4", "p2_Akt_AIV4")
            tableMapping.ColumnMappings.Add("p2_Akt_AV1", "p2_Akt_AV1")
            tableMapping.ColumnMappings.Add("p2_Akt_AV2", "p2_Akt_AV2")
            tableMapping.ColumnMappings.Add("p2_Akt_BI1", "p2_Akt_BI1")
            tableMapping.ColumnMappings.Add("p2_Akt_BI2", "p2_Akt_BI2")
            tableMapping.ColumnMappings.Add("p2_Akt_BI3", "p2_Akt_BI3")
            tableMapping.ColumnMappings.Add("p2_Akt_BI4", "p2_Akt_BI4")
            tableMapping.ColumnMappings.Add("p2_Akt_BI5", "p2_Akt_BI5")
            tableMapping.ColumnMappings.Add("p2_Akt_BII1a1", "p2_Akt_BII1a1")
            tableMapping.ColumnMappings.Add("p2_Akt_BII1a2", "p2_Akt_BII1a2")
            tableMapping.ColumnMappings.Add("p2_Akt_BII1b", "p2_Akt_BII1b")
            tableMapping.ColumnMappings.Add("p2_Akt_BII2a1", "p2_Akt_BII2a1")
            tableMapping.ColumnMappings.Add("p2_Akt_BII2a2", "p2_Akt_BII2a2")
            tableMapping.ColumnMappings.Add("p2_Akt_BII2b", "p2_Akt_BII2b")
            tableMapping.ColumnMappings.Add("p2_Akt_BII2c", "p2_Akt_BII2c")
            tableMapping.ColumnMappings.Add("p2_Akt_BII2d", "p2_Akt_BII2d")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1a1", "p2_Akt_BIII1a1")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1a2", "p2_Akt_BIII1a2")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1a3", "p2_Akt_BIII1a3")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1a4", "p2_Akt_BIII1a4")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1b1", "p2_Akt_BIII1b1")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1b2", "p2_Akt_BIII1b2")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1b3", "p2_Akt_BIII1b3")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1b4", "p2_Akt_BIII1b4")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1c1", "p2_Akt_BIII1c1")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1c2", "p2_Akt_BIII1c2")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1c3", "p2_Akt_BIII1c3")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII2", "p2_Akt_BIII2")
            tableMapping.ColumnMappings.Add("p2_Akt_BIV", "p2_Akt_BIV")
            tableMapping.ColumnMappings.Add("p2_Pas_AI", "p2_Pas_AI")
            tableMapping.ColumnMappings.Add("p2_Pas_AII", "p2_Pas_AII")
            tableMapping.ColumnMappings.Add("p2_Pas_AIII", "p2_Pas_AIII")
            tableMapping.ColumnMappings.Add("p2_Pas_AIV", "p2_Pas_AIV")
            tableMapping.ColumnMappings.Add("p2_Pas_AV", "p2_Pas_AV")
            tableMapping.ColumnMappings.Add("p2_Pas_AVI", "p2_Pas_AVI")
            tableMapping.ColumnMappings.Add("p2_Pas_AVII", "p2_Pas_AVII")
            tableMapping.ColumnMappings.Add("p2_Pas_AVIII", "p2_Pas_AVIII")
            tableMapping.ColumnMappings.Add("p2_Pas_AIX", "p2_Pas_AIX")
            tableMapping.ColumnMappings.Add("p2_Pas_BI1", "p2_Pas_BI1")
            tableMapping.ColumnMappings.Add("p2_Pas_BI2a", "p2_Pas_BI2a")
            tableMapping.ColumnMappings.Add("p2_Pas_BI2b", "p2_Pas_BI2b")
            tableMapping.ColumnMappings.Add("p2_Pas_BI3a", "p2_Pas_BI3a")
            tableMapping.ColumnMappings.Add("p2_Pas_BI3b", "p2_Pas_BI3b")
            tableMapping.ColumnMappings.Add("p2_Pas_BII1", "p2_Pas_BII1")
            tableMapping.ColumnMappings.Add("p2_Pas_BII2a", "p2_Pas_BII2a")
            tableMapping.ColumnMappings.Add("p2_Pas_BII2b", "p2_Pas_BII2b")
            tableMapping.ColumnMappings.Add("p2_Pas_BII2c", "p2_Pas_BII2c")
            tableMapping.ColumnMappings.Add("p2_Pas_BII2d", "p2_Pas_BII2d")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII1a1", "p2_Pas_BIII1a1")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII1a2", "p2_Pas_BIII1a2")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII1b", "p2_Pas_BIII1b")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2a", "p2_Pas_BIII2a")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2b", "p2_Pas_BIII2b")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2c", "p2_Pas_BIII2c")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2d1", "p2_Pas_BIII2d1")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2d2", "p2_Pas_BIII2d2")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2e", "p2_Pas_BIII2e")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2f", "p2_Pas_BIII2f")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2g", "p2_Pas_BIII2g")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2h", "p2_Pas_BIII2h")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2i", "p2_Pas_BIII2i")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII3", "p2_Pas_BIII3")
            tableMapping.ColumnMappings.Add("p2_Pas_BIV1", "p2_Pas_BIV1")
            tableMapping.ColumnMappings.Add("p2_Pas_BIV2a", "p2_Pas_BIV2a")
            tableMapping.ColumnMappings.Add("p2_Pas_BIV2b", "p2_Pas_BIV2b")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3a", "p2_Akt_AIV3a")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3b", "p2_Akt_AIV3b")
            tableMapping.ColumnMappings.Add("p2_Akt_BII1a", "p2_Akt_BII1a")
            tableMapping.ColumnMappings.Add("p2_Akt_BII2a", "p2_Akt_BII2a")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1a", "p2_Akt_BIII1a")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1b", "p2_Akt_BIII1b")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1c", "p2_Akt_BIII1c")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII1a", "p2_Pas_BIII1a")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2d", "p2_Pas_BIII2d")
            tableMapping.ColumnMappings.Add("p2_Akt_AII1", "p2_Akt_AII1")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV3", "p2_Akt_AIV3")
            tableMapping.ColumnMappings.Add("p2_Akt_BII1", "p2_Akt_BII1")
            tableMapping.ColumnMappings.Add("p2_Akt_BII2", "p2_Akt_BII2")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII1", "p2_Akt_BIII1")
            tableMapping.ColumnMappings.Add("p2_Pas_BI2", "p2_Pas_BI2")
            tableMapping.ColumnMappings.Add("p2_Pas_BI3", "p2_Pas_BI3")
            tableMapping.ColumnMappings.Add("p2_Pas_BII2", "p2_Pas_BII2")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII1", "p2_Pas_BIII1")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII2", "p2_Pas_BIII2")
            tableMapping.ColumnMappings.Add("p2_Pas_BIV2", "p2_Pas_BIV2")
            tableMapping.ColumnMappings.Add("p2_Akt_AI", "p2_Akt_AI")
            tableMapping.ColumnMappings.Add("p2_Akt_AII", "p2_Akt_AII")
            tableMapping.ColumnMappings.Add("p2_Akt_AIII", "p2_Akt_AIII")
            tableMapping.ColumnMappings.Add("p2_Akt_AIV", "p2_Akt_AIV")
            tableMapping.ColumnMappings.Add("p2_Akt_AV", "p2_Akt_AV")
            tableMapping.ColumnMappings.Add("p2_Akt_BI", "p2_Akt_BI")
            tableMapping.ColumnMappings.Add("p2_Akt_BII", "p2_Akt_BII")
            tableMapping.ColumnMappings.Add("p2_Akt_BIII", "p2_Akt_BIII")
            tableMapping.ColumnMappings.Add("p2_Pas_BI", "p2_Pas_BI")
            tableMapping.ColumnMappings.Add("p2_Pas_BII", "p2_Pas_BII")
            tableMapping.ColumnMappings.Add("p2_Pas_BIII", "p2_Pas_BIII")
            tableMapping.ColumnMappings.Add("p2_Pas_BIV", "p2_Pas_BIV")
            tableMapping.ColumnMappings.Add("p2_Akt_A", "p2_Akt_A")
            tableMapping.ColumnMappings.Add("p2_Akt_B", "p2_Akt_B")
            tableMapping.ColumnMappings.Add("p2_Pas_A", "p2_Pas_A")
            tableMapping.ColumnMappings.Add("p2_Pas_B", "p2_Pas_B")
            tableMapping.ColumnMappings.Add("p2_Akt", "p2_Akt")
            tableMapping.ColumnMappings.Add("p2_Pas", "p2_Pas")
            tableMapping.ColumnMappings.Add("p2_Roznica", "p2_Roznica")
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
            Me._commandCollection(0).CommandText = "dbo.fk_sprawozdania_bilans"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_bilansDataTable, ByVal id_okres_bilansowy As Global.System.Nullable(Of Integer), ByVal id_okres As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (id_okres_bilansowy.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres_bilansowy.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (id_okres.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_okres.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Global.System.Nullable(Of Integer), ByVal id_okres As Global.System.Nullable(Of Integer)) As DataSetSprawozdania.fk_sprawozdania_bilansDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (id_okres_bilansowy.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres_bilansowy.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (id_okres.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_okres.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_bilansDataTable = New DataSetSprawozdania.fk_sprawozdania_bilansDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            For i = 0 To Me.CommandCollection.Length - 1 Step 1
                Me.CommandCollection(i).CommandTimeout = par_Connectiontimeout
            Next
        End Sub
    End Class
End Namespace
