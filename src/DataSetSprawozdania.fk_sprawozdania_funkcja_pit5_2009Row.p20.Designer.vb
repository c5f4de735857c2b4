Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5_2009Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p20' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p23' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p24' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p31() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p31Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p31' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p32() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p32Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p32' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p34() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p34Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p34' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p35() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p35Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p35' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p36() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p36' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p37() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p37Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p37' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p38() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p38' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p39() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p39Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p39' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p40() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p40Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p40' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p41() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p41Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p41' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p43() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p43Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p43' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p46() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p46Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p46' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p47() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p47Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p47' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p48() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p48Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p48' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p49() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p49' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p50Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p50' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p52() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p52Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p52' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p55() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p55' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p56() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p56Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p56' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p57() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p57Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p57' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p58() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p58Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p58' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p59() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p59Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p59' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p61() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p61Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p61' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p63() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p63Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p63' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_nip' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_regon() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_regonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_regon' in table 'fk_sprawozdania_funkcja_pit5_2009' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_regonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_nazwa' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k1_kosztyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
