Option Strict Off
Option Explicit On

Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_dziennikowRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_dziennikow.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_dziennikow.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_wewnetrzny() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_dziennikow.numer_wewnetrznyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.numer_wewnetrznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_dziennikow.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_wydruk_dziennikow.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_dziennikow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dziennikow.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_wydruk_dziennikow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dziennikow.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_wydruk_dziennikow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dziennikow.saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo' in table 'fk_wydruk_dziennikow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dziennikow.trescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tresc' in table 'fk_wydruk_dziennikow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dziennikow.uwagiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uwagi' in table 'fk_wydruk_dziennikow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_dziennikow.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_dziennikow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_dziennikow.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dziennikow.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_wydruk_dziennikow.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dziennikow.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_wydruk_dziennikow.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaldoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dziennikow.saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaldoNull()
            Me(Me.tablefk_wydruk_dziennikow.saldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstrescNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dziennikow.trescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettrescNull()
            Me(Me.tablefk_wydruk_dziennikow.trescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuwagiNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dziennikow.uwagiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuwagiNull()
            Me(Me.tablefk_wydruk_dziennikow.uwagiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_dziennikow.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_dziennikow.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class dziennikiRow
        Inherits Global.System.Data.DataRow
        
        Private tabledzienniki As dziennikiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledzienniki = CType(Me.Table,dziennikiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dziennik() As Integer
            Get
                Return CType(Me(Me.tabledzienniki.id_dziennikColumn),Integer)
            End Get
            Set
                Me(Me.tabledzienniki.id_dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tabledzienniki.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tabledzienniki.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tabledzienniki.dziennikColumn),String)
            End Get
            Set
                Me(Me.tabledzienniki.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_dziennika() As Byte
            Get
                Return CType(Me(Me.tabledzienniki.typ_dziennikaColumn),Byte)
            End Get
            Set
                Me(Me.tabledzienniki.typ_dziennikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_dziennika() As String
            Get
                Return CType(Me(Me.tabledzienniki.nazwa_dziennikaColumn),String)
            End Get
            Set
                Me(Me.tabledzienniki.nazwa_dziennikaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych As fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych = CType(Me.Table,fk_wydruk_transakcji_w_ukladzie_kont_analitycznychDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.typColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.typColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_transakcji_w_ukladzie_kont_analit"& _ 
                            "ycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obroty_wn_p() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_pColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obroty_wn_p' in table 'fk_wydruk_transakcji_w_ukladzie_kont_a"& _ 
                            "nalitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obroty_ma_p() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_pColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obroty_ma_p' in table 'fk_wydruk_transakcji_w_ukladzie_kont_a"& _ 
                            "nalitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dziennikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dziennik' in table 'fk_wydruk_transakcji_w_ukladzie_kont_anal"& _ 
                            "itycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_dokumentuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_dokumentu' in table 'fk_wydruk_transakcji_w_ukladzie_kon"& _ 
                            "t_analitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_pozycjiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_pozycji' in table 'fk_wydruk_transakcji_w_ukladzie_kont_"& _ 
                            "analitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.data_dokumentuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_dokumentu' in table 'fk_wydruk_transakcji_w_ukladzie_kon"& _ 
                            "t_analitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_wydruk_transakcji_w_ukladzie_k"& _ 
                            "ont_analitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obroty_wn_m() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_mColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obroty_wn_m' in table 'fk_wydruk_transakcji_w_ukladzie_kont_a"& _ 
                            "nalitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obroty_ma_m() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_mColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obroty_ma_m' in table 'fk_wydruk_transakcji_w_ukladzie_kont_a"& _ 
                            "nalitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.kierunekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kierunek' in table 'fk_wydruk_transakcji_w_ukladzie_kont_anal"& _ 
                            "itycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.trescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tresc' in table 'fk_wydruk_transakcji_w_ukladzie_kont_analit"& _ 
                            "ycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.uwagiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uwagi' in table 'fk_wydruk_transakcji_w_ukladzie_kont_analitycz"& _ 
                            "nych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property liczba() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.liczbaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'liczba' in table 'fk_wydruk_transakcji_w_ukladzie_kont_analit"& _ 
                            "ycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.liczbaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
