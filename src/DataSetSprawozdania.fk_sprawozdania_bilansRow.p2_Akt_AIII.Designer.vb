Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_bilansRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AIII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AIIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AIII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AIIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AIV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AIVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AIV' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_AV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_AV' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_BI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_BI' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_BII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_BII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_BIII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BIIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_BIII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BIIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Pas_BI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Pas_BI' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Pas_BII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Pas_BII' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Pas_BIII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Pas_BIII' in table 'fk_sprawozdania_bilans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Pas_BIV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Pas_BIV' in table 'fk_sprawozdania_bilans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_A' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt_B' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Akt_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Pas_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Pas_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Pas_A' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Pas_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Pas_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Pas_B' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_Pas_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Akt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_AktColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Akt' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_AktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Pas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_PasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Pas' in table 'fk_sprawozdania_bilans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_PasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property p2_Roznica() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_sprawozdania_bilans.p2_RoznicaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_Roznica' in table 'fk_sprawozdania_bilans' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_sprawozdania_bilans.p2_RoznicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_naglowekNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_naglowekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_naglowekNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_naglowekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AI1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AI1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AI2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AI2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AI3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AI3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AI4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AI4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AI4Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AI4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AII1aNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AII1aNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AII1bNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AII1bNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AII1cNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AII1cNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AII1dNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AII1dNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AII1eNull() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AII1eNull()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII1eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AII2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AII2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AII2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AII3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AII3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AII3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AII3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIII1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIII1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIII2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIII2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIII2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3a1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3a1Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3a2Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3a2Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3a3Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3a3Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3a4Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setp1_Akt_AIV3a4Null()
            Me(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3a4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isp1_Akt_AIV3b1Null() As Boolean
            Return Me.IsNull(Me.tablefk_sprawozdania_bilans.p1_Akt_AIV3b1Column)
        End Function
        
    End Class
    
End Class
