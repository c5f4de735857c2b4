Option Strict Off
Option Explicit On

Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_rozrachunki_wykaz_transakcji_do_przelewowRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_bankowe() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.konto_bankoweColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dziennik() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.id_dziennikColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.id_dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dokument() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.id_dokumentColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.id_dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.id_dekretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_rozrachunki_wykaz_transakcji_d"& _ 
                            "o_przelewow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.trescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tresc' in table 'fk_rozrachunki_wykaz_transakcji_do_przelewow' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_faktury() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_fakturyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota_faktury' in table 'fk_rozrachunki_wykaz_transakcji_do_pr"& _ 
                            "zelewow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_do_zaplaty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_do_zaplatyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota_do_zaplaty' in table 'fk_rozrachunki_wykaz_transakcji_do"& _ 
                            "_przelewow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_do_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_przelewow() As Decimal
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_przelewowColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_przelewowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property checkbox() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.checkboxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'checkbox' in table 'fk_rozrachunki_wykaz_transakcji_do_przelew"& _ 
                            "ow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.checkboxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sposob_zaplaty() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.sposob_zaplatyColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.sposob_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstrescNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.trescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettrescNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.trescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskwota_fakturyNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_fakturyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkwota_fakturyNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_fakturyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskwota_do_zaplatyNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_do_zaplatyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkwota_do_zaplatyNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.kwota_do_zaplatyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscheckboxNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.checkboxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcheckboxNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_przelewow.checkboxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_rozrachunki_eksportuj_przelewyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_rozrachunki_eksportuj_przelewy As fk_rozrachunki_eksportuj_przelewyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rozrachunki_eksportuj_przelewy = CType(Me.Table,fk_rozrachunki_eksportuj_przelewyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pozycja() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_eksportuj_przelewy.pozycjaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pozycja' in table 'fk_rozrachunki_eksportuj_przelewy' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_eksportuj_przelewy.pozycjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property plik() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_eksportuj_przelewy.plikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plik' in table 'fk_rozrachunki_eksportuj_przelewy' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_eksportuj_przelewy.plikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property filtr() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_eksportuj_przelewy.filtrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'filtr' in table 'fk_rozrachunki_eksportuj_przelewy' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_eksportuj_przelewy.filtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property przelew() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_eksportuj_przelewy.przelewColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'przelew' in table 'fk_rozrachunki_eksportuj_przelewy' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_eksportuj_przelewy.przelewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kodowanie() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_eksportuj_przelewy.kodowanieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kodowanie' in table 'fk_rozrachunki_eksportuj_przelewy' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_eksportuj_przelewy.kodowanieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspozycjaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_eksportuj_przelewy.pozycjaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpozycjaNull()
            Me(Me.tablefk_rozrachunki_eksportuj_przelewy.pozycjaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsplikNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_eksportuj_przelewy.plikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetplikNull()
            Me(Me.tablefk_rozrachunki_eksportuj_przelewy.plikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfiltrNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_eksportuj_przelewy.filtrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfiltrNull()
            Me(Me.tablefk_rozrachunki_eksportuj_przelewy.filtrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprzelewNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_eksportuj_przelewy.przelewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprzelewNull()
            Me(Me.tablefk_rozrachunki_eksportuj_przelewy.przelewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskodowanieNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_eksportuj_przelewy.kodowanieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkodowanieNull()
            Me(Me.tablefk_rozrachunki_eksportuj_przelewy.kodowanieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_rozrachunki_wykaz_procedur_przelewowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_rozrachunki_wykaz_procedur_przelewow As fk_rozrachunki_wykaz_procedur_przelewowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rozrachunki_wykaz_procedur_przelewow = CType(Me.Table,fk_rozrachunki_wykaz_procedur_przelewowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_procedur_przelewow.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_rozrachunki_wykaz_procedur_przelewow' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_procedur_przelewow.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_procedur_przelewow.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_rozrachunki_wykaz_procedur_przelewow.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class oprocentowanieRow
        Inherits Global.System.Data.DataRow
        
        Private tableoprocentowanie As oprocentowanieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableoprocentowanie = CType(Me.Table,oprocentowanieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_oprocentowanie() As Integer
            Get
                Return CType(Me(Me.tableoprocentowanie.id_oprocentowanieColumn),Integer)
            End Get
            Set
                Me(Me.tableoprocentowanie.id_oprocentowanieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_oprocentowania() As Date
            Get
                Return CType(Me(Me.tableoprocentowanie.data_oprocentowaniaColumn),Date)
            End Get
            Set
                Me(Me.tableoprocentowanie.data_oprocentowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property oprocentowanie() As Decimal
            Get
                Return CType(Me(Me.tableoprocentowanie.oprocentowanieColumn),Decimal)
            End Get
            Set
                Me(Me.tableoprocentowanie.oprocentowanieColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych As fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych = CType(Me.Table,fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychDataTable)
        End Sub
        
    End Class
    
End Class
