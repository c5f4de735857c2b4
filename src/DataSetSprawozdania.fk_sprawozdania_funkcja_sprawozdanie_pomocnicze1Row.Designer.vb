Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_vat7_2013Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp63Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_vat7_2013.p63Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp63Null()
            Me(Me.tablefk_sprawozdania_funkcja_vat7_2013.p63Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp64Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_vat7_2013.p64Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp64Null()
            Me(Me.tablefk_sprawozdania_funkcja_vat7_2013.p64Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp65Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_vat7_2013.p65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp65Null()
            Me(Me.tablefk_sprawozdania_funkcja_vat7_2013.p65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_wypełnieniaNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_vat7_2013.data_wypełnieniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_wypełnieniaNull()
            Me(Me.tablefk_sprawozdania_funkcja_vat7_2013.data_wypełnieniaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
        Inherits Global.System.Data.DataRow
        
        Private tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1 As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1 = CType(Me.Table,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miesiac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.miesiacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miesiac' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomoc"& _ 
                            "nicze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.miesiacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rok() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.rokColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rok' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.rokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A0() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A0' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A1' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A2' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A3() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A3' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A4() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A4' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A5() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A5' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A6() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A6' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A7() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A7' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A8() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A8' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A9() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A9' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A10() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A10' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A11() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A11' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A12() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A12' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A13() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A13' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A14() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A14' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A15() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A15' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_A99() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A99Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_A99' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_A99Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B0() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B0' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B1' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B2' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B3() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B3' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B4() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B4' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B5() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B5' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B6() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B6' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B7() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B7' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B8() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B8' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocn"& _ 
                            "icze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
