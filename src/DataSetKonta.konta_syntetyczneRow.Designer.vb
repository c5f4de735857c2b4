Partial Public Class DataSetKonta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_saldRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sald.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property poziom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.poziomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poziom' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.poziomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.grupowanie1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie1' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.grupowanie1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.grupowanie2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie2' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.grupowanie2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolejnosc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sald.kolejnoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.kolejnoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta_syntetycznego() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.nazwa_konta_syntetycznegoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_konta_syntetycznego' in table 'fk_wydruk_sald' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.nazwa_konta_syntetycznegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk1wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.k1wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk1wnNull()
            Me(Me.tablefk_wydruk_sald.k1wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk1maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.k1maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk1maNull()
            Me(Me.tablefk_wydruk_sald.k1maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_sald.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspoziomNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.poziomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpoziomNull()
            Me(Me.tablefk_wydruk_sald.poziomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.grupowanie1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie1Null()
            Me(Me.tablefk_wydruk_sald.grupowanie1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie2Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.grupowanie2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie2Null()
            Me(Me.tablefk_wydruk_sald.grupowanie2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_wydruk_sald.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_sald.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_konta_syntetycznegoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald.nazwa_konta_syntetycznegoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_konta_syntetycznegoNull()
            Me(Me.tablefk_wydruk_sald.nazwa_konta_syntetycznegoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class konta_syntetyczneRow
        Inherits Global.System.Data.DataRow
        
        Private tablekonta_syntetyczne As konta_syntetyczneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekonta_syntetyczne = CType(Me.Table,konta_syntetyczneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto_syntetyczne() As Integer
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.id_konto_syntetyczneColumn),Integer)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.id_konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.konto_syntetyczneColumn),String)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta_syntetycznego() As String
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.nazwa_konta_syntetycznegoColumn),String)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.nazwa_konta_syntetycznegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bilansowe() As Boolean
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.bilansoweColumn),Boolean)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.bilansoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wynikowe() As Boolean
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.wynikoweColumn),Boolean)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.wynikoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pozabilansowe() As Boolean
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.pozabilansoweColumn),Boolean)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.pozabilansoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rozrachunkowe() As Boolean
            Get
                Return CType(Me(Me.tablekonta_syntetyczne.rozrachunkoweColumn),Boolean)
            End Get
            Set
                Me(Me.tablekonta_syntetyczne.rozrachunkoweColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class atrybuty_kontRow
        Inherits Global.System.Data.DataRow
        
        Private tableatrybuty_kont As atrybuty_kontDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableatrybuty_kont = CType(Me.Table,atrybuty_kontDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_atrybut_konta() As Integer
            Get
                Return CType(Me(Me.tableatrybuty_kont.id_atrybut_kontaColumn),Integer)
            End Get
            Set
                Me(Me.tableatrybuty_kont.id_atrybut_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rodzaj_atrybutu() As Integer
            Get
                Return CType(Me(Me.tableatrybuty_kont.id_rodzaj_atrybutuColumn),Integer)
            End Get
            Set
                Me(Me.tableatrybuty_kont.id_rodzaj_atrybutuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tableatrybuty_kont.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tableatrybuty_kont.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atrybut_konta() As String
            Get
                Return CType(Me(Me.tableatrybuty_kont.atrybut_kontaColumn),String)
            End Get
            Set
                Me(Me.tableatrybuty_kont.atrybut_kontaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rodzaje_atrybutowRow
        Inherits Global.System.Data.DataRow
        
        Private tablerodzaje_atrybutow As rodzaje_atrybutowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerodzaje_atrybutow = CType(Me.Table,rodzaje_atrybutowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rodzaj_atrybutu() As Integer
            Get
                Return CType(Me(Me.tablerodzaje_atrybutow.id_rodzaj_atrybutuColumn),Integer)
            End Get
            Set
                Me(Me.tablerodzaje_atrybutow.id_rodzaj_atrybutuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablerodzaje_atrybutow.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablerodzaje_atrybutow.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rodzaj_atrybutu() As String
            Get
                Return CType(Me(Me.tablerodzaje_atrybutow.rodzaj_atrybutuColumn),String)
            End Get
            Set
                Me(Me.tablerodzaje_atrybutow.rodzaj_atrybutuColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_obrotow_sald_i_bilansu_otwarciaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia As fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia = CType(Me.Table,fk_wydruk_obrotow_sald_i_bilansu_otwarciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1wn() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k1wnColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k1wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1ma() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k1maColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k1maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k2wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2wn' in table 'fk_wydruk_obrotow_sald_i_bilansu_otwarcia"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k2wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k2maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2ma' in table 'fk_wydruk_obrotow_sald_i_bilansu_otwarcia"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k2maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3wn() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k3wnColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k3wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3ma() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k3maColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k3maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k4wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4wn' in table 'fk_wydruk_obrotow_sald_i_bilansu_otwarcia"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k4wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k4ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k4maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k4ma' in table 'fk_wydruk_obrotow_sald_i_bilansu_otwarcia"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.k4maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_wydruk_obrotow_sald_i_bil"& _ 
                            "ansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_sald_i_bilansu_otwarcia.konto_syntetyczneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
