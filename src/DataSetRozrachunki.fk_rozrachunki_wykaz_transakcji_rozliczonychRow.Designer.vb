Option Strict Off
Option Explicit On

Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_rozrachunki_wykaz_kont_z_" & _ 
                            "obrotami_rozliczonymi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.kod_pocztowyColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.miejscowoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_rozrachunki_wykaz_kont_z_obrotami_roz"& _ 
                            "liczonymi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_rozrachunki_wykaz_kont_z_obrotami_rozl"& _ 
                            "iczonymi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.maColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_rozrachunki_wykaz_transakcji_rozliczonychRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_rozrachunki_wykaz_transakcji_rozliczonych As fk_rozrachunki_wykaz_transakcji_rozliczonychDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych = CType(Me.Table,fk_rozrachunki_wykaz_transakcji_rozliczonychDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rozliczenie() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_rozliczenieColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_rozliczenieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_transakcja() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_transakcjaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_transakcjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_okresu_rozliczenia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_okresu_rozliczenia' in table 'fk_rozrachunki_wykaz"& _ 
                            "_transakcji_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_rozrachunki_wykaz_transak"& _ 
                            "cji_rozliczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_rozrachunki_wykaz_transakcji_rozliczon"& _ 
                            "ych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_rozrachunki_wykaz_transakcji_rozliczon"& _ 
                            "ych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_rozliczenia() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_okres_rozliczeniaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_okres_rozliczeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn_waluta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wn_walutaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn_waluta' in table 'fk_rozrachunki_wykaz_transakcji_rozl"& _ 
                            "iczonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wn_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma_waluta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.ma_walutaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma_waluta' in table 'fk_rozrachunki_wykaz_transakcji_rozli"& _ 
                            "czonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.ma_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kurs() As Decimal
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.kursColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.kursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_waluta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_walutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_waluta' in table 'fk_rozrachunki_wykaz_transakcji_rozli"& _ 
                            "czonych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property waluta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.walutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'waluta' in table 'fk_rozrachunki_wykaz_transakcji_rozliczon"& _ 
                            "ych' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_okresu_rozliczeniaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_okresu_rozliczeniaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.numer_okresu_rozliczeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswn_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wn_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwn_walutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.wn_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isma_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.ma_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setma_walutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.ma_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_walutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.id_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswalutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwalutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_rozliczonych.walutaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_wezwania_do_zaplatyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_wezwania_do_zaplaty As fk_wydruk_wezwania_do_zaplatyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_wezwania_do_zaplaty = CType(Me.Table,fk_wydruk_wezwania_do_zaplatyDataTable)
        End Sub
        
    End Class
    
End Class
