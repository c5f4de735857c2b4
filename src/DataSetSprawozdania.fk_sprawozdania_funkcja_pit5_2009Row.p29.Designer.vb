Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5_2009Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p29' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p30' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p33() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p33Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p33' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p42() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p42Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p42' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p44() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p44Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p44' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p45() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p45Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p45' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p51() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p51Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p51' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p53() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p53Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p53' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p54() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p54Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p54' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p60' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p62() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p62Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p62' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m1_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m2_dochod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_dochodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2_dochod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_dochodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m1_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m2_strata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_strataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2_strata' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_strataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stawka1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.stawka1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stawka1' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.stawka1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stawka2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.stawka2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stawka2' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.stawka2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ulga() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.ulgaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ulga' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.ulgaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prog() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.progColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prog' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiesiacNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_pit5_2009.miesiacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiesiacNull()
            Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.miesiacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrokNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_pit5_2009.rokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrokNull()
            Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.rokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwiskoNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_pit5_2009.nazwiskoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwiskoNull()
            Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.nazwiskoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsimieNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_funkcja_pit5_2009.imieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetimieNull()
            Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.imieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
