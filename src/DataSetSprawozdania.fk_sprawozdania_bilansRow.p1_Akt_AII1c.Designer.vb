Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_bilansRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AII1c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AII1c' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AII1d() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1dColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AII1d' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AII1e() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1eColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AII1e' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AII2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AII2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AII3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AII3' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIII1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIII1' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIII2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIII2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV1' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3a1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3a1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3a2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3a2' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3a3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3a3' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3a4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3a4' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3b1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3b1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3b2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3b2' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3b3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3b3' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3b4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3b4' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV4' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AV1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AV1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AV1' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AV2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AV2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AV2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BI1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BI1' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BI2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BI2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BI3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BI3' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BI4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BI4' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BI5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BI5' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII1a1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII1a1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII1a2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII1a2' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1a2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII1b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII1b' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII2a1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII2a1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII2a2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII2a2' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2a2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII2b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII2b' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII2c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII2c' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII2d() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2dColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII2d' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2dColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
