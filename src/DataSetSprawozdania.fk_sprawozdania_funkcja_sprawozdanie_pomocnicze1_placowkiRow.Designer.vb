Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B3Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B4Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B9Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B9Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B10Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B10Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B11Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B11Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B12Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B12Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B13Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B13Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B14Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B14Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B15Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B15Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D1Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D2Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D3Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D4Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D5Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D5Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D6Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D6Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D7Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D7Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D8Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D8Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_naglowekNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_naglowekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_naglowekNull()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_naglowekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_naglowekNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_naglowekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_naglowekNull()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_naglowekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_A99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_A99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_A99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_A99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_A99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_B99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_B99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_B99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_B99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_B99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_B99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_D99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_D99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_D99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_D99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_D99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_D99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_C99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_C99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_C99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_C99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp2_C99Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_C99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp2_C99Null()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p2_C99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsplacowkaNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.placowkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetplacowkaNull()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.placowkaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki = CType(Me.Table,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowkiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property placowka() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.placowkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placowka' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1_placowki' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.placowkaColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnicze"& _ 
                            "1_placowki' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.opisColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsplacowkaNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.placowkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetplacowkaNull()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.placowkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetopisNull()
            Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1_placowki.opisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki = CType(Me.Table,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiDataTable)
        End Sub
        
    End Class
    
End Class
