Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_bilansRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII1a2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1a2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII1a2' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1a2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII1b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII1b' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2a' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2b' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2c' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2d1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2d1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2d1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2d1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2d2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2d2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2d2' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2d2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2e() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2eColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2e' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2f() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2fColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2f' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2g() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2gColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2g' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2h() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2hColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2h' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2i() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2iColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2i' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII3' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIV1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIV1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIV2a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV2aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIV2a' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIV2b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV2bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIV2b' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIV2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3a' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3b' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII1a' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII2a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII2a' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BIII1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BIII1a' in table 'fk_sprawozdania_bilans' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BIII1b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BIII1b' in table 'fk_sprawozdania_bilans' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BIII1c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BIII1c' in table 'fk_sprawozdania_bilans' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII1a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII1a' in table 'fk_sprawozdania_bilans' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII1aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BIII2d() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2dColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BIII2d' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BIII2dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AII1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AII1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_AIV3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_AIV3' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BII2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BII2' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BII2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Akt_BIII1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Akt_BIII1' in table 'fk_sprawozdania_bilans' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Akt_BIII1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BI2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BI2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BI2' in table 'fk_sprawozdania_bilans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BI3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BI3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BI3' in table 'fk_sprawozdania_bilans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p1_Pas_BII2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BII2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_Pas_BII2' in table 'fk_sprawozdania_bilans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p1_Pas_BII2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
