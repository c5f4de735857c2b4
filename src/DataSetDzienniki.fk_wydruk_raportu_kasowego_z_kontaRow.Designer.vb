Option Strict Off
Option Explicit On

Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_historia_obrotowRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_okresu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.numer_okresuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_okresu' in table 'fk_wydruk_historia_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.numer_okresuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_okresu() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.nazwa_okresuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.nazwa_okresuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.id_dekretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_wydruk_historia_obrotow' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_wydruk_historia_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_wydruk_historia_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.uwagiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uwagi' in table 'fk_wydruk_historia_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nwn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.nwnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nwn' in table 'fk_wydruk_historia_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.nwnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.nmaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nma' in table 'fk_wydruk_historia_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.nmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_historia_obrotow.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_historia_obrotow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_okresuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.numer_okresuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_okresuNull()
            Me(Me.tablefk_wydruk_historia_obrotow.numer_okresuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_wydruk_historia_obrotow.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_wydruk_historia_obrotow.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_wydruk_historia_obrotow.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuwagiNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.uwagiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuwagiNull()
            Me(Me.tablefk_wydruk_historia_obrotow.uwagiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnwnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.nwnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnwnNull()
            Me(Me.tablefk_wydruk_historia_obrotow.nwnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.nmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnmaNull()
            Me(Me.tablefk_wydruk_historia_obrotow.nmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_historia_obrotow.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_historia_obrotow.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wydruk_raportu_kasowego_z_kontaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_raportu_kasowego_z_konta As fk_wydruk_raportu_kasowego_z_kontaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_raportu_kasowego_z_konta = CType(Me.Table,fk_wydruk_raportu_kasowego_z_kontaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.data_dokumentuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_dokumentu' in table 'fk_wydruk_raportu_kasowego_z_kont"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_wydruk_raportu_kasowego_z_kon"& _ 
                            "ta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obroty_wn() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.obroty_wnColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.obroty_wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obroty_ma() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.obroty_maColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.obroty_maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp() As Long
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.lpColumn),Long)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.saldoColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property info() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.infoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dokument() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.dokumentColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_raportu_kasowego_z_konta' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_dokumentuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_raportu_kasowego_z_konta.data_dokumentuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_dokumentuNull()
            Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.data_dokumentuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_raportu_kasowego_z_konta.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_raportu_kasowego_z_konta.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_raportu_kasowego_z_konta.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dokumentyRow
        Inherits Global.System.Data.DataRow
        
        Private tabledokumenty As dokumentyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledokumenty = CType(Me.Table,dokumentyDataTable)
        End Sub
        
    End Class
    
End Class
