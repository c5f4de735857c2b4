Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_rzspRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_C' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_F() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_FColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_F' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_I' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_K() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_KColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_K' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_N() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p1_NColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_N' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p1_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_naglowek() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_naglowekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_naglowek' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_naglowekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Aa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_AaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Aa' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_AaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_A1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_A2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_A3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_A3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_A3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_A4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_A4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_A4' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_A4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B4' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B4a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B4aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B4a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B4aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B5' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B6' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B7' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_B8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_B8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_B8' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_B8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_D1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_D2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_D2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_D3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_E1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_E1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_E1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_E1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_E2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_E2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_E2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_E2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_E3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_E3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_E3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_E3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_G1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_G1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_G1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G1a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_G1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_G2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_G2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G2a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_G2aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G2a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_G2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_G3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G3' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_G3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_G4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G4' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_G4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_G5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_G5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_G5' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_G5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_H1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_H1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_H1' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_H1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_H1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_H1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_H1a' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_H1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_H2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_rzsp.p2_H2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_H2' in table 'fk_sprawozdania_rzsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_rzsp.p2_H2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
