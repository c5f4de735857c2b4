Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_rzspRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_B4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B4' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_B4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B4a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_B4aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B4a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_B4aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_B5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B5' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_B5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_B6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B6' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_B7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B7' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_B7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_B8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B8' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_B8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_D1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_D2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_D3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_E1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_E1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_E1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_E1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_E2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_E2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_E2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_E2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_E3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_E3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_E3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_E3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_G1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_G1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_G1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G1a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_G1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_G2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_G2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G2a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_G2aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G2a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_G2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_G3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_G3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_G4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G4' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_G4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_G5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G5' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_G5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_H1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_H1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_H1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H1a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_H1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_H2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_H2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_H3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_H3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_H4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H4' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_H4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_J1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_J1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_J2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_J2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_L() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_LColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_L' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_M() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_MColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_M' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_A' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_B' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_D' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_E' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_G() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_GColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_G' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_GColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_H() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_HColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_H' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_J() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_JColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_J' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_JColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
