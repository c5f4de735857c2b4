Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B2Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B3Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B4Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B9Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B9Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B10Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B10Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B11Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B11Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B12Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B12Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B13Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B13Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B14Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B14Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B15Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B15Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D1Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D2Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D3Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D4Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A1Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A2Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A3Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A4Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A9Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A9Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A10Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A10Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A11Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A11Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A12Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A12Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A13Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A13Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A14Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A14Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A15Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A15Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B1Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B2Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B3Column)
        End Function
        
    End Class
    
End Class
