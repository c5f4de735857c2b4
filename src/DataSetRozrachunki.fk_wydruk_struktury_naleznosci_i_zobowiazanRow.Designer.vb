Option Strict Off
Option Explicit On

Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_rozrachunki_wykaz_transakcji_do_zaplatyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_faktury() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_fakturyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota_faktury' in table 'fk_rozrachunki_wykaz_transakcji_do_z"& _ 
                            "aplaty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_do_zaplaty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_do_zaplatyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota_do_zaplaty' in table 'fk_rozrachunki_wykaz_transakcji_d"& _ 
                            "o_zaplaty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_do_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_przelewow() As Decimal
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_przelewowColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_przelewowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sposob_zaplaty() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.sposob_zaplatyColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.sposob_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odsetki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.odsetkiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odsetki' in table 'fk_rozrachunki_wykaz_transakcji_do_zaplaty"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.odsetkiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property oprocentowanie() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.oprocentowanieColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oprocentowanie' in table 'fk_rozrachunki_wykaz_transakcji_do_z"& _ 
                            "aplaty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.oprocentowanieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.dniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dni' in table 'fk_rozrachunki_wykaz_transakcji_do_zaplaty' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstrescNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.trescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettrescNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.trescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskwota_fakturyNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_fakturyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkwota_fakturyNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_fakturyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskwota_do_zaplatyNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_do_zaplatyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkwota_do_zaplatyNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.kwota_do_zaplatyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsodsetkiNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.odsetkiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetodsetkiNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.odsetkiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsoprocentowanieNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.oprocentowanieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetoprocentowanieNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.oprocentowanieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdniNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.dniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdniNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_zaplaty.dniColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_struktury_naleznosci_i_zobowiazanRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_struktury_naleznosci_i_zobowiazan As fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan = CType(Me.Table,fk_wydruk_struktury_naleznosci_i_zobowiazanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo1' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo2' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo3' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo4' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo5' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo6' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo7' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo8' in table 'fk_wydruk_struktury_naleznosci_i_zobowiazan'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_transakcji() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.typ_transakcjiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'typ_transakcji' in table 'fk_wydruk_struktury_naleznosci_i_zobo"& _ 
                            "wiazan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.typ_transakcjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_typu_transakcji() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.nazwa_typu_transakcjiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_typu_transakcji' in table 'fk_wydruk_struktury_naleznos"& _ 
                            "ci_i_zobowiazan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.nazwa_typu_transakcjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo1Null()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo2Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo2Null()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo3Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo3Null()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo4Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo4Null()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo5Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo5Null()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo6Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo6Null()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo7Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaldo7Null()
            Me(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaldo8Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_struktury_naleznosci_i_zobowiazan.saldo8Column)
        End Function
        
    End Class
    
End Class
