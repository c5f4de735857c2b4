Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5_2009Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_zwiekszenie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_zwiekszenieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_zwiekszenie' in table 'fk_sprawozdania_funkcja_pit5_2009' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_zwiekszenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_rodzaj() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_rodzajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_rodzaj' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_rodzajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_nip' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_regon() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_regonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_regon' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_regonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_nazwa' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_zezwolenie() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_zezwolenieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_zezwolenie' in table 'fk_sprawozdania_funkcja_pit5_2009' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_zezwolenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_data1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_data1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_data1' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_data2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_data2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_data2' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_data2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_kosztyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_zwolniony() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_zwolnionyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_zwolniony' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_zwolnionyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l2_zwiekszenie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_zwiekszenieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l2_zwiekszenie' in table 'fk_sprawozdania_funkcja_pit5_2009' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l2_zwiekszenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m1_zrodlo() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_zrodloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1_zrodlo' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_zrodloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m1_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m1_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m1_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m1_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m1_kosztyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m2_zrodlo() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_zrodloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2_zrodlo' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_zrodloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m2_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m2_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m2_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m2_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.m2_kosztyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pit_5a() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.pit_5aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pit_5a' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.pit_5aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pit_5x() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.pit_5xColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pit_5x' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.pit_5xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sse_m() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.sse_mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sse_m' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.sse_mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property remanent() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.remanentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remanent' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.remanentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p21' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p22' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p25' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p26' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p27' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p28' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.p28Column) = value
            End Set
        End Property
        
    End Class
    
End Class
