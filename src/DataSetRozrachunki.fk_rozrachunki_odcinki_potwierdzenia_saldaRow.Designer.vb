Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_transakcji_rozliczonychRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property strona() As Byte
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.stronaColumn),Byte)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.stronaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_wydruk_transakcji_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_wydruk_transakcji_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.uwagiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uwagi' in table 'fk_wydruk_transakcji_rozliczonych' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_okresu_rozliczeniaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_okresu_rozliczeniaNull()
            Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_rozliczonych.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_transakcji_rozliczonych.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_okresu_dokumentuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_dokumentuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_okresu_dokumentuNull()
            Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_dokumentuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_rozliczonych.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_wydruk_transakcji_rozliczonych.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_rozliczonych.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_wydruk_transakcji_rozliczonych.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_rozliczonych.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_wydruk_transakcji_rozliczonych.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuwagiNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_transakcji_rozliczonych.uwagiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuwagiNull()
            Me(Me.tablefk_wydruk_transakcji_rozliczonych.uwagiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_rozrachunki_odcinki_potwierdzenia_saldaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_rozrachunki_odcinki_potwierdzenia_salda As fk_rozrachunki_odcinki_potwierdzenia_saldaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda = CType(Me.Table,fk_rozrachunki_odcinki_potwierdzenia_saldaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_odcinek() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda.id_odcinekColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda.id_odcinekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odcinek() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda.odcinekColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_odcinki_potwierdzenia_salda.odcinekColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_rozrachunki_wykaz_procedur_wyciagowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_rozrachunki_wykaz_procedur_wyciagow As fk_rozrachunki_wykaz_procedur_wyciagowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rozrachunki_wykaz_procedur_wyciagow = CType(Me.Table,fk_rozrachunki_wykaz_procedur_wyciagowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_procedur_wyciagow.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_rozrachunki_wykaz_procedur_wyciagow'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_procedur_wyciagow.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_procedur_wyciagow.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_rozrachunki_wykaz_procedur_wyciagow.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wydruk_potwierdzenia_salda_zerowegoRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_potwierdzenia_salda_zerowego As fk_wydruk_potwierdzenia_salda_zerowegoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_potwierdzenia_salda_zerowego = CType(Me.Table,fk_wydruk_potwierdzenia_salda_zerowegoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'fk_wydruk_potwierdzenia_salda_zerowego'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.kod_pocztowyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.miejscowoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_odcinek() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.id_odcinekColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.id_odcinekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odcinek() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.odcinekColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.odcinekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdataNull()
            Me(Me.tablefk_wydruk_potwierdzenia_salda_zerowego.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_rozrachunki_wykaz_transakcji_do_zaplatyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_rozrachunki_wykaz_transakcji_do_zaplaty As fk_rozrachunki_wykaz_transakcji_do_zaplatyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty = CType(Me.Table,fk_rozrachunki_wykaz_transakcji_do_zaplatyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dziennik() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_dziennikColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dokument() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_dokumentColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.id_dekretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_rozrachunki_wykaz_transa"& _ 
                            "kcji_do_zaplaty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.trescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tresc' in table 'fk_rozrachunki_wykaz_transakcji_do_zapla"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.uwagiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
