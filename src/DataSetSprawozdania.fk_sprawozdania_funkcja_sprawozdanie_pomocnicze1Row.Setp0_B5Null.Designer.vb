Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B9Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B9Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B10Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B10Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B11Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B11Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B12Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B12Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B13Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B13Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B14Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B14Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B15Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B15Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_B99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_B99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_C99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_C99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_C99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_C99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D0Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D0Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D1Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D2Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D3Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D4Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp0_D99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp0_D99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A1Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A2Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A3Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A4Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A9Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A9Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A10Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A10Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A11Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A11Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A12Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A12Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A13Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A13Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A14Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A14Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A15Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A15Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B1Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B2Column)
        End Function
        
    End Class
    
End Class
