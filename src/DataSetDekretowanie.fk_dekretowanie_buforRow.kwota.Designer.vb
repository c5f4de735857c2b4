Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_dekretowanie_buforRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.kwotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.kwotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.terminColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.terminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property podstawa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.podstawaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'podstawa' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.podstawaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.uwagiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uwagi' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_kontrahenta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.nazwa_kontrahentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_kontrahenta' in table 'fk_dekretowanie_bufor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.nazwa_kontrahentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.kod_pocztowyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod_pocztowy' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.miejscowoscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miejscowosc' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.adresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adres' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nip' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_bankowe() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.konto_bankoweColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_bankowe' in table 'fk_dekretowanie_bufor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota_waluty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.kwota_walutyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kwota_waluty' in table 'fk_dekretowanie_bufor' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.kwota_walutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operacja() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.operacjaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'operacja' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.operacjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property referencje() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.referencjeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referencje' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.referencjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property komentarz() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.komentarzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'komentarz' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.komentarzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_operacji() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.nazwa_operacjiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_operacji' in table 'fk_dekretowanie_bufor' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.nazwa_operacjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekretowanie_bufor() As Integer
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor.id_dekretowanie_buforColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.id_dekretowanie_buforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property waluta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.walutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'waluta' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kurs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_bufor.kursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kurs' in table 'fk_dekretowanie_bufor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor.kursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_wykonania_dekretuNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.data_wykonania_dekretuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_wykonania_dekretuNull()
            Me(Me.tablefk_dekretowanie_bufor.data_wykonania_dekretuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_dekretuNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.nazwa_dekretuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_dekretuNull()
            Me(Me.tablefk_dekretowanie_bufor.nazwa_dekretuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_odNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.data_odColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_odNull()
            Me(Me.tablefk_dekretowanie_bufor.data_odColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata_doNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.data_doColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata_doNull()
            Me(Me.tablefk_dekretowanie_bufor.data_doColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdziennikNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.dziennikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdziennikNull()
            Me(Me.tablefk_dekretowanie_bufor.dziennikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsslownikNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.slownikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetslownikNull()
            Me(Me.tablefk_dekretowanie_bufor.slownikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsinfoNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.infoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetinfoNull()
            Me(Me.tablefk_dekretowanie_bufor.infoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspozycjaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.pozycjaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpozycjaNull()
            Me(Me.tablefk_dekretowanie_bufor.pozycjaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_wnNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.konto_wnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_wnNull()
            Me(Me.tablefk_dekretowanie_bufor.konto_wnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_maNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.konto_maColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_maNull()
            Me(Me.tablefk_dekretowanie_bufor.konto_maColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskwotaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.kwotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkwotaNull()
            Me(Me.tablefk_dekretowanie_bufor.kwotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdataNull()
            Me(Me.tablefk_dekretowanie_bufor.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsterminNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.terminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetterminNull()
            Me(Me.tablefk_dekretowanie_bufor.terminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspodstawaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.podstawaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpodstawaNull()
            Me(Me.tablefk_dekretowanie_bufor.podstawaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuwagiNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.uwagiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuwagiNull()
            Me(Me.tablefk_dekretowanie_bufor.uwagiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_kontrahentaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.nazwa_kontrahentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_kontrahentaNull()
            Me(Me.tablefk_dekretowanie_bufor.nazwa_kontrahentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskod_pocztowyNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.kod_pocztowyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkod_pocztowyNull()
            Me(Me.tablefk_dekretowanie_bufor.kod_pocztowyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiejscowoscNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.miejscowoscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiejscowoscNull()
            Me(Me.tablefk_dekretowanie_bufor.miejscowoscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsadresNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.adresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetadresNull()
            Me(Me.tablefk_dekretowanie_bufor.adresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnipNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.nipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnipNull()
            Me(Me.tablefk_dekretowanie_bufor.nipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_bankoweNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.konto_bankoweColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_bankoweNull()
            Me(Me.tablefk_dekretowanie_bufor.konto_bankoweColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskwota_walutyNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.kwota_walutyColumn)
        End Function
        
    End Class
    
End Class
