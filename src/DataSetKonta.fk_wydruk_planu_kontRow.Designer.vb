Option Strict Off
Option Explicit On

Partial Public Class DataSetKonta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_obrotow_i_bilansu_otwarciaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3wn' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3ma' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property poziom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.poziomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poziom' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.poziomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie1' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie2' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolejnosc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.kolejnoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.kolejnoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_wydruk_obrotow_i_bilansu_o"& _ 
                            "twarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_obrotow_i_bilansu_otwarcia' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta_syntetycznego() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_konta_syntetycznego' in table 'fk_wydruk_obrotow_i_bi"& _ 
                            "lansu_otwarcia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk1wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk1wnNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk1maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk1maNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k1maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3wnNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3maNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.k3maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspoziomNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.poziomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpoziomNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.poziomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie1Null()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie2Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie2Null()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.grupowanie2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_konta_syntetycznegoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_konta_syntetycznegoNull()
            Me(Me.tablefk_wydruk_obrotow_i_bilansu_otwarcia.nazwa_konta_syntetycznegoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wydruk_planu_kontRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_planu_kont As fk_wydruk_planu_kontDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_planu_kont = CType(Me.Table,fk_wydruk_planu_kontDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_planu_kont.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_planu_kont.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_planu_kont.nazwa_kontaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_konta' in table 'fk_wydruk_planu_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_planu_kont.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_planu_kont.kod_pocztowyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod_pocztowy' in table 'fk_wydruk_planu_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_planu_kont.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_planu_kont.miejscowoscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miejscowosc' in table 'fk_wydruk_planu_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_planu_kont.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_planu_kont.adresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adres' in table 'fk_wydruk_planu_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_planu_kont.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_planu_kont.nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nip' in table 'fk_wydruk_planu_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_planu_kont.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_planu_kont.grupowanie1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie1' in table 'fk_wydruk_planu_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_planu_kont.grupowanie1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_kontaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_planu_kont.nazwa_kontaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_kontaNull()
            Me(Me.tablefk_wydruk_planu_kont.nazwa_kontaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskod_pocztowyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_planu_kont.kod_pocztowyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkod_pocztowyNull()
            Me(Me.tablefk_wydruk_planu_kont.kod_pocztowyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiejscowoscNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_planu_kont.miejscowoscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiejscowoscNull()
            Me(Me.tablefk_wydruk_planu_kont.miejscowoscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsadresNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_planu_kont.adresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetadresNull()
            Me(Me.tablefk_wydruk_planu_kont.adresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnipNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_planu_kont.nipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnipNull()
            Me(Me.tablefk_wydruk_planu_kont.nipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_planu_kont.grupowanie1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie1Null()
            Me(Me.tablefk_wydruk_planu_kont.grupowanie1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_saldRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_sald As fk_wydruk_saldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_sald = CType(Me.Table,fk_wydruk_saldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.k1wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1wn' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.k1wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald.k1maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1ma' in table 'fk_wydruk_sald' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald.k1maColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
