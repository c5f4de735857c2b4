Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5_2009Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_nip' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_regon() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_regonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_regon' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_regonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_nazwa' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k2_kosztyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_nip' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_regon() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_regonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_regon' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_regonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_nazwa' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k3_kosztyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_nip' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_regon() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_regonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_regon' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_regonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_nazwa' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.k4_kosztyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_rodzaj() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_rodzajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_rodzaj' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_rodzajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_nip' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_regon() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_regonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_regon' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_regonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_nazwa' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_miejsce() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_miejsceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_miejsce' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_zezwolenie() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_zezwolenieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_zezwolenie' in table 'fk_sprawozdania_funkcja_pit5_2009' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_zezwolenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_data1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_data1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_data1' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_data2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_data2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_data2' in table 'fk_sprawozdania_funkcja_pit5_2009' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_data2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_udzial() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_udzialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_udzial' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_udzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_przychod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_przychodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_przychod' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_przychodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_koszty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_kosztyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_koszty' in table 'fk_sprawozdania_funkcja_pit5_2009' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_kosztyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property l1_zwolniony() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_zwolnionyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l1_zwolniony' in table 'fk_sprawozdania_funkcja_pit5_2009' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_funkcja_pit5_2009.l1_zwolnionyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
