Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_transakcji_w_ukladzie_kont_analitycznychRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_transakcji_w_ukladzie_kont_a"& _ 
                            "nalitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dokument() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dokumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dokument' in table 'fk_wydruk_transakcji_w_ukladzie_kont_an"& _ 
                            "alitycznych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isobroty_wn_pNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_pColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setobroty_wn_pNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_pColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isobroty_ma_pNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_pColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setobroty_ma_pNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_pColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdziennikNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dziennikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdziennikNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dziennikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_dokumentuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_dokumentuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_dokumentuNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_dokumentuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_pozycjiNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_pozycjiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_pozycjiNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.numer_pozycjiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_dokumentuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.data_dokumentuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_dokumentuNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.data_dokumentuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isobroty_wn_mNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_mColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setobroty_wn_mNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_wn_mColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isobroty_ma_mNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_mColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setobroty_ma_mNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.obroty_ma_mColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskierunekNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.kierunekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkierunekNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.kierunekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstrescNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.trescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettrescNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.trescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuwagiNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.uwagiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuwagiNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.uwagiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsliczbaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.liczbaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetliczbaNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.liczbaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdokumentNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dokumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdokumentNull()
            Me(Me.tablefk_wydruk_transakcji_w_ukladzie_kont_analitycznych.dokumentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wydruk_wyszukiwanie_pozycjiRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_wyszukiwanie_pozycji As fk_wydruk_wyszukiwanie_pozycjiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_wyszukiwanie_pozycji = CType(Me.Table,fk_wydruk_wyszukiwanie_pozycjiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.id_dekretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_okresu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_okresuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_okresu' in table 'fk_wydruk_wyszukiwanie_pozycji' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_okresuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_wydruk_wyszukiwanie_pozycji' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_wydruk_wyszukiwanie_pozycji' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property waluta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.walutaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn_waluta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.wn_walutaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn_waluta' in table 'fk_wydruk_wyszukiwanie_pozycji' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.wn_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma_waluta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.ma_walutaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma_waluta' in table 'fk_wydruk_wyszukiwanie_pozycji' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.ma_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ukryte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.ukryteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukryte' in table 'fk_wydruk_wyszukiwanie_pozycji' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.ukryteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_okresuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_okresuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_okresuNull()
            Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.numer_okresuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_wyszukiwanie_pozycji.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_wyszukiwanie_pozycji.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswn_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_wyszukiwanie_pozycji.wn_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwn_walutaNull()
            Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.wn_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isma_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_wyszukiwanie_pozycji.ma_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setma_walutaNull()
            Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.ma_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsukryteNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_wyszukiwanie_pozycji.ukryteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetukryteNull()
            Me(Me.tablefk_wydruk_wyszukiwanie_pozycji.ukryteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_historia_obrotowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_historia_obrotow As fk_wydruk_historia_obrotowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_historia_obrotow = CType(Me.Table,fk_wydruk_historia_obrotowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_historia_obrotow.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_historia_obrotow.id_kontoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
