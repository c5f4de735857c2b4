Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_rzskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_naglowek() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_naglowekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_naglowek' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_naglowekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Aa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_AaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Aa' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_AaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Ba() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_BaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Ba' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_BaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_D' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_E' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_G1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_G1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_G2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_G2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_G3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_G3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_H1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_H1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_H2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_H2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_H3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_H3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_J1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_J1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_J1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J1a' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_J1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_J2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_J2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J2a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_J2aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J2a' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_J2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_J3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_J3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_J4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J4' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_J4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_J5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J5' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_J5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_K1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_K1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_K1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_K1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_K1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_K1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_K1a' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_K1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_K2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_K2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_K2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_K2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_K3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_K3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_K3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_K3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_K4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_K4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_K4' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_K4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_M1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_M1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_M1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_M1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_M2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_M2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_M2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_M2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_O' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_P() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_PColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_P' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_C' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_F() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_FColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_F' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_GColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_GColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
