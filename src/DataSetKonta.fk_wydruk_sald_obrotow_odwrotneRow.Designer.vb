Option Strict Off
Option Explicit On

Partial Public Class DataSetKonta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_sald_obrotowRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.k3maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3ma' in table 'fk_wydruk_sald_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.k3maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sald_obrotow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_sald_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property poziom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.poziomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poziom' in table 'fk_wydruk_sald_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.poziomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.grupowanie1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie1' in table 'fk_wydruk_sald_obrotow' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.grupowanie1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.grupowanie2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie2' in table 'fk_wydruk_sald_obrotow' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.grupowanie2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolejnosc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sald_obrotow.kolejnoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.kolejnoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_wydruk_sald_obrotow'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_sald_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta_syntetycznego() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow.nazwa_konta_syntetycznegoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_konta_syntetycznego' in table 'fk_wydruk_sald_ob"& _ 
                            "rotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow.nazwa_konta_syntetycznegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk2wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.k2wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk2wnNull()
            Me(Me.tablefk_wydruk_sald_obrotow.k2wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk2maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.k2maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk2maNull()
            Me(Me.tablefk_wydruk_sald_obrotow.k2maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.k3wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3wnNull()
            Me(Me.tablefk_wydruk_sald_obrotow.k3wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.k3maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3maNull()
            Me(Me.tablefk_wydruk_sald_obrotow.k3maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_sald_obrotow.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspoziomNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.poziomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpoziomNull()
            Me(Me.tablefk_wydruk_sald_obrotow.poziomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.grupowanie1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie1Null()
            Me(Me.tablefk_wydruk_sald_obrotow.grupowanie1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgrupowanie2Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.grupowanie2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgrupowanie2Null()
            Me(Me.tablefk_wydruk_sald_obrotow.grupowanie2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_wydruk_sald_obrotow.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_sald_obrotow.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_konta_syntetycznegoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow.nazwa_konta_syntetycznegoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_konta_syntetycznegoNull()
            Me(Me.tablefk_wydruk_sald_obrotow.nazwa_konta_syntetycznegoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_sald_obrotow_odwrotneRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_sald_obrotow_odwrotne As fk_wydruk_sald_obrotow_odwrotneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_sald_obrotow_odwrotne = CType(Me.Table,fk_wydruk_sald_obrotow_odwrotneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1wn() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k1wnColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k1wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k1ma() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k1maColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k1maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2wn' in table 'fk_wydruk_sald_obrotow_odwrotne' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k2ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2ma' in table 'fk_wydruk_sald_obrotow_odwrotne' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3wn' in table 'fk_wydruk_sald_obrotow_odwrotne' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property k3ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3ma' in table 'fk_wydruk_sald_obrotow_odwrotne' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_sald_obrotow_odwrotne' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property poziom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.poziomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poziom' in table 'fk_wydruk_sald_obrotow_odwrotne' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.poziomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grupowanie1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.grupowanie1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupowanie1' in table 'fk_wydruk_sald_obrotow_odwrotne"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.grupowanie1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kolejnosc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.kolejnoscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolejnosc' in table 'fk_wydruk_sald_obrotow_odwrotne' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.kolejnoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_wydruk_sald_obrotow_odw"& _ 
                            "rotne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_sald_obrotow_odwrotne' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk2wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk2wnNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk2maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk2maNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k2maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3wnNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isk3maNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setk3maNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.k3maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sald_obrotow_odwrotne.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_sald_obrotow_odwrotne.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
