Partial Public Class DataSetKonta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_sald_obrotow_odwrotneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspoziomNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.poziomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpoziomNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.poziomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.grupowanie1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie1Null()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.grupowanie1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskolejnoscNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.kolejnoscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkolejnoscNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.kolejnoscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wydruk_bilansu_otwarciaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_bilansu_otwarcia As fk_wydruk_bilansu_otwarciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_bilansu_otwarcia = CType(Me.Table,fk_wydruk_bilansu_otwarciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.k1wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1wn' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.k1wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.k1maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1ma' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.k1maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.k2wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2wn' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.k2wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.k2maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2ma' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.k2maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.k3wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3wn' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.k3wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.k3maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3ma' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.k3maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property poziom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.poziomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poziom' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.poziomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie1' in table 'fk_wydruk_bilansu_otwarcia' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie2' in table 'fk_wydruk_bilansu_otwarcia' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolejnosc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.kolejnoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.kolejnoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_wydruk_bilansu_otwarcia' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_bilansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta_syntetycznego() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_konta_syntetycznego' in table 'fk_wydruk_bilansu_otwarc"& _ 
                            "ia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk1wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.k1wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk1wnNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.k1wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk1maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.k1maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk1maNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.k1maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk2wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.k2wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk2wnNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.k2wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk2maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.k2maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk2maNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.k2maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.k3wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3wnNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.k3wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.k3maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3maNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.k3maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspoziomNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.poziomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpoziomNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.poziomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie1Null()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie2Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie2Null()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.grupowanie2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_konta_syntetycznegoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_konta_syntetycznegoNull()
            Me(Me.tablefk_wydruk_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_obrotow_i_bilansu_otwarciaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_obrotow_i_bilansu_otwarcia As fk_wydruk_obrotow_i_bilansu_otwarciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia = CType(Me.Table,fk_wydruk_obrotow_i_bilansu_otwarciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1wn' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1ma' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2wn() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k2wnColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k2wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2ma() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k2maColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k2maColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
