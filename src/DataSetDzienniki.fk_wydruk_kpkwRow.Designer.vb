Option Strict Off
Option Explicit On

Partial Public Class DataSetDzienniki
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dokumentyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dokument() As Integer
            Get
                Return CType(Me(Me.tabledokumenty.id_dokumentColumn),Integer)
            End Get
            Set
                Me(Me.tabledokumenty.id_dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres() As Integer
            Get
                Return CType(Me(Me.tabledokumenty.id_okresColumn),Integer)
            End Get
            Set
                Me(Me.tabledokumenty.id_okresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dziennik() As Integer
            Get
                Return CType(Me(Me.tabledokumenty.id_dziennikColumn),Integer)
            End Get
            Set
                Me(Me.tabledokumenty.id_dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tabledokumenty.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tabledokumenty.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_wewnetrzny() As Integer
            Get
                Return CType(Me(Me.tabledokumenty.numer_wewnetrznyColumn),Integer)
            End Get
            Set
                Me(Me.tabledokumenty.numer_wewnetrznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tabledokumenty.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tabledokumenty.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_ksiegowania() As Date
            Get
                Return CType(Me(Me.tabledokumenty.data_ksiegowaniaColumn),Date)
            End Get
            Set
                Me(Me.tabledokumenty.data_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledokumenty.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'dokumenty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledokumenty.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dokument() As String
            Get
                Return CType(Me(Me.tabledokumenty.dokumentColumn),String)
            End Get
            Set
                Me(Me.tabledokumenty.dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istermin_platnosciNull() As Boolean
            Return Me.IsNull(Me.tabledokumenty.termin_platnosciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settermin_platnosciNull()
            Me(Me.tabledokumenty.termin_platnosciColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_kpkwRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_kpkw As fk_wydruk_kpkwDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_kpkw = CType(Me.Table,fk_wydruk_kpkwDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.id_dekretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.kodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.kodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_dokumentu() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.nazwa_dokumentuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_dokumentu' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.nazwa_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_kasy() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.konto_kasyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.konto_kasyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta_kasy() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.nazwa_konta_kasyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.nazwa_konta_kasyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.kod_pocztowyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.miejscowoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dokument() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.dokumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dokument' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp() As Long
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.lpColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lp' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.kwotaColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.kwotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property waluta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.walutaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_kpkw.uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property suma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.sumaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'suma' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.sumaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property slownie() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.slownieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'slownie' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.slownieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odcinek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.odcinekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odcinek' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.odcinekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tekst() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_kpkw.tekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tekst' in table 'fk_wydruk_kpkw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_kpkw.tekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskodNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.kodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkodNull()
            Me(Me.tablefk_wydruk_kpkw.kodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_dokumentuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.nazwa_dokumentuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_dokumentuNull()
            Me(Me.tablefk_wydruk_kpkw.nazwa_dokumentuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdokumentNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.dokumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdokumentNull()
            Me(Me.tablefk_wydruk_kpkw.dokumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslpNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.lpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlpNull()
            Me(Me.tablefk_wydruk_kpkw.lpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssumaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.sumaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsumaNull()
            Me(Me.tablefk_wydruk_kpkw.sumaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsslownieNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.slownieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetslownieNull()
            Me(Me.tablefk_wydruk_kpkw.slownieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsodcinekNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.odcinekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetodcinekNull()
            Me(Me.tablefk_wydruk_kpkw.odcinekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstekstNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_kpkw.tekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettekstNull()
            Me(Me.tablefk_wydruk_kpkw.tekstColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_raportu_bankowego_z_kontaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_raportu_bankowego_z_konta As fk_wydruk_raportu_bankowego_z_kontaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_raportu_bankowego_z_konta = CType(Me.Table,fk_wydruk_raportu_bankowego_z_kontaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.data_dokumentuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_dokumentu' in table 'fk_wydruk_raportu_bankowego_z_"& _ 
                            "konta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.data_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termin_platnosci() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.termin_platnosciColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termin_platnosci' in table 'fk_wydruk_raportu_bankowego_z"& _ 
                            "_konta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.termin_platnosciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obroty_wn() As Decimal
            Get
                Return CType(Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.obroty_wnColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wydruk_raportu_bankowego_z_konta.obroty_wnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
