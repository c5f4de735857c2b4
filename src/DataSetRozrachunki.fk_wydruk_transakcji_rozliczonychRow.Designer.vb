Option Strict Off
Option Explicit On

Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rozliczenie() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.id_rozliczenieColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.id_rozliczenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp() As Long
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.lpColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lp' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczo"& _ 
                            "nych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kod_pocztowyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.miejscowoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_faktury() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_fakturyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_faktury' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci_"& _ 
                            "rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_wydruk_noty_odsetkowe_od_naleznos"& _ 
                            "ci_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_zaplaty() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_zaplatyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_zaplaty' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci_ro"& _ 
                            "zliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.dniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dni' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczony"& _ 
                            "ch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_faktury() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_fakturyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota_faktury' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci"& _ 
                            "_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_zaplaty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_zaplatyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota_zaplaty' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci"& _ 
                            "_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kierunekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kierunek' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci_rozli"& _ 
                            "czonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_faktury() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.numer_fakturyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_faktury' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci"& _ 
                            "_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.numer_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property oprocentowanie() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.oprocentowanieColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.oprocentowanieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odsetki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.odsetkiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odsetki' in table 'fk_wydruk_noty_odsetkowe_od_naleznosci_rozlic"& _ 
                            "zonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.odsetkiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslpNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.lpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlpNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.lpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_fakturyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_fakturyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_fakturyNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_fakturyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_zaplatyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_zaplatyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_zaplatyNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.data_zaplatyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdniNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.dniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdniNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.dniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskwota_fakturyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_fakturyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkwota_fakturyNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_fakturyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskwota_zaplatyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_zaplatyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkwota_zaplatyNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kwota_zaplatyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskierunekNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kierunekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkierunekNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.kierunekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_fakturyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.numer_fakturyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_fakturyNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.numer_fakturyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsodsetkiNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.odsetkiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetodsetkiNull()
            Me(Me.tablefk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.odsetkiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_transakcji_rozliczonychRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_transakcji_rozliczonych As fk_wydruk_transakcji_rozliczonychDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_transakcji_rozliczonych = CType(Me.Table,fk_wydruk_transakcji_rozliczonychDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_transakcja() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.id_transakcjaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.id_transakcjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rozliczenie() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.id_rozliczenieColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.id_rozliczenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_okresu_rozliczenia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_okresu_rozliczenia' in table 'fk_wydruk_transakcji_rozli"& _ 
                            "czonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_transakcji_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_okresu_dokumentu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_dokumentuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_okresu_dokumentu' in table 'fk_wydruk_transakcji_rozliczo"& _ 
                            "nych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_okresu_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_transakcji_rozliczonych.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_wydruk_transakcji_rozliczonych' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_rozliczonych.termin_platnosciColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
