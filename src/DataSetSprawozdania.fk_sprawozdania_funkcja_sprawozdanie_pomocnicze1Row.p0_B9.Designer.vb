Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B9() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B9' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B10() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B10' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B11() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B11' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B12() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B12' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B13() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B13' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B14() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B14' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B15() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B15' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_B99() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B99Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_B99' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_B99Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_C99() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_C99Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_C99' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_C99Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D0() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D0' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D1' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D2' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D3() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D3' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D4() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D4' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D5() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D5' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D6() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D6' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D7() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D7' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D8() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D8' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p0_D99() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D99Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p0_D99' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p0_D99Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A1' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A2' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A3' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A4' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A5' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A6' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A7' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A8' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A9' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A10' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocnic"& _ 
                            "ze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A11' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A12' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A13' in table 'fk_sprawozdania_funkcja_sprawozdanie_pomocni"& _ 
                            "cze1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_sprawozdanie_pomocnicze1.p1_A13Column) = value
            End Set
        End Property
        
    End Class
    
End Class
