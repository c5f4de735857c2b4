Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_bilansRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3b1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3b2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3b2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3b3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3b3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3b4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3b4Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV4Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AV1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AV1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AV2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AV2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BI1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BI1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BI2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BI2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BI3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BI3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BI4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BI4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BI4Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BI5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BI5Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII1a1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII1a1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII1a2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII1a2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII1bNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII1bNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII2a1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII2a1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII2a2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII2a2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII2bNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII2bNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII2cNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII2cNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BII2dNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BII2dNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1a1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1a1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1a2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1a2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1a3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1a3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1a4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1a4Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1a4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1b1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1b1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1b2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1b2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1b3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1b3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1b4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1b4Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1b4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1c1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1c1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1c1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1c1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1c2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1c2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1c2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1c2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII1c3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1c3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII1c3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1c3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIII2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIII2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_BIVNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_BIVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_BIVNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AINull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Pas_AINull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AIINull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Pas_AIINull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AIIINull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AIIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Pas_AIIINull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AIIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AIVNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AIVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Pas_AIVNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AIVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AVNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Pas_AVNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AVINull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AVIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Pas_AVINull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AVIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AVIINull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AVIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Pas_AVIINull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AVIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Pas_AVIIINull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Pas_AVIIIColumn)
        End Function
        
    End Class
    
End Class
