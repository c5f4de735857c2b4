Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_rzskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_HColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_I' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_JColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_JColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_K() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_KColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_K' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_M() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_MColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_M' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_L() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_LColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_L' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_N() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_NColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_N' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_R() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p1_RColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_R' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p1_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_naglowek() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_naglowekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_naglowek' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_naglowekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Aa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_AaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Aa' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_AaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_A1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_A2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Ba() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_BaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Ba' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_BaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_D' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_E' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_G1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_G1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_G2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_G2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_G3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_G3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_H1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_H1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_H1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_H1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_H2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_H2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_H2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_H2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_H3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_H3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_H3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_H3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_J1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_J1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_J1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_J1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_J1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_J1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_J1a' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_J1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_J2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_J2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_J2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_J2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_J2a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_J2aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_J2a' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_J2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_J3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_J3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_J3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_J3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_J4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_J4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_J4' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_J4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_J5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_J5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_J5' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_J5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_K1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_K1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_K1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_K1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_K1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_K1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_K1a' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_K1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_K2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_K2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_K2' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_K2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_K3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_K3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_K3' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_K3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_K4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_K4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_K4' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_K4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_M1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsk.p2_M1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_M1' in table 'fk_sprawozdania_rzsk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsk.p2_M1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
