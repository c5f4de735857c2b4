Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_bilansRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII1' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIV2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIV2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AI' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AV' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BI' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BIII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BIII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BI' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIV' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_A' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_B' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_A' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_B' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_AktColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_AktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_PasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_PasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Roznica() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_RoznicaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Roznica' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_RoznicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_naglowek() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_naglowekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_naglowek' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_naglowekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AI1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AI1' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AI2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AI2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AI3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AI3' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AI4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AI4' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AI4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AII1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AII1a' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AII1b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AII1b' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AII1c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AII1c' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AII1d() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1dColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AII1d' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AII1e() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1eColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AII1e' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII1eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AII2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AII2' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AII3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AII3' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AII3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
