Option Strict Off
Option Explicit On

Partial Public Class DataSetRozrachunki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_rozrachunki_wykaz_kont_z_obrotamiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_rozrachunki_wykaz_kont_z_obrotami' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_rozrachunki_wykaz_kont_z_obrotami' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo' in table 'fk_rozrachunki_wykaz_kont_z_obrotami' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssaldoNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsaldoNull()
            Me(Me.tablefk_rozrachunki_wykaz_kont_z_obrotami.saldoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_rozrachunki_wykaz_transakcji_do_rozliczeniaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia As fk_rozrachunki_wykaz_transakcji_do_rozliczeniaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia = CType(Me.Table,fk_rozrachunki_wykaz_transakcji_do_rozliczeniaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dziennik() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_dziennikColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dokument() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_dokumentColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_dekretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_rozrachunki_wykaz_transakcj"& _ 
                            "i_do_rozliczenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn' in table 'fk_rozrachunki_wykaz_transakcji_do_rozliczeni"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.maColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma' in table 'fk_rozrachunki_wykaz_transakcji_do_rozliczeni"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property checkbox() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.checkboxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'checkbox' in table 'fk_rozrachunki_wykaz_transakcji_do_rozl"& _ 
                            "iczenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.checkboxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kurs() As Decimal
            Get
                Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.kursColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.kursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_waluta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_walutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_waluta' in table 'fk_rozrachunki_wykaz_transakcji_do_rozli"& _ 
                            "czenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property waluta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.walutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'waluta' in table 'fk_rozrachunki_wykaz_transakcji_do_rozlicz"& _ 
                            "enia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wn_waluta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wn_walutaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wn_waluta' in table 'fk_rozrachunki_wykaz_transakcji_do_rozl"& _ 
                            "iczenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wn_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ma_waluta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.ma_walutaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ma_waluta' in table 'fk_rozrachunki_wykaz_transakcji_do_rozl"& _ 
                            "iczenia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.ma_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswnNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwnNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscheckboxNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.checkboxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcheckboxNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.checkboxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_walutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.id_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswalutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwalutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswn_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wn_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwn_walutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.wn_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isma_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.ma_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setma_walutaNull()
            Me(Me.tablefk_rozrachunki_wykaz_transakcji_do_rozliczenia.ma_walutaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_transakcji_nierozliczonychRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_transakcji_nierozliczonych As fk_wydruk_transakcji_nierozliczonychDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_transakcji_nierozliczonych = CType(Me.Table,fk_wydruk_transakcji_nierozliczonychDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_nierozliczonych.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_nierozliczonych.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_transakcji_nierozliczonych.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_transakcji_nierozliczonych.id_dekretColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
