Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_dekretowanie_wzorce_ksiegowania_dekretyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_elementu_kwota() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_kwotaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_kwotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_elementu_tresc() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_elementu_tresc() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_trescColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_elementu_uwagi() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_elementu_uwagi() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_uwagiColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_istnieje() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.konto_istniejeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_istnieje' in table 'fk_dekretowanie_wzorce_ksiego"& _ 
                            "wania_dekrety' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.konto_istniejeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_elementu_warunek() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_warunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_warunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_elementu_warunek() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_warunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_elementu_warunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_magazynuNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.numer_magazynuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_magazynuNull()
            Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.numer_magazynuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_bazaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_bazaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_bazaNull()
            Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_bazaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskontoNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.kontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkontoNull()
            Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.kontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_istniejeNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.konto_istniejeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_istniejeNull()
            Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.konto_istniejeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Public Class vatRow
        Inherits Global.System.Data.DataRow
        
        Private tablevat As vatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevat = CType(Me.Table,vatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_vat() As Integer
            Get
                Return CType(Me(Me.tablevat.id_vatColumn),Integer)
            End Get
            Set
                Me(Me.tablevat.id_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_faktura() As Integer
            Get
                Return CType(Me(Me.tablevat.id_fakturaColumn),Integer)
            End Get
            Set
                Me(Me.tablevat.id_fakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_stawka_vat() As Integer
            Get
                Return CType(Me(Me.tablevat.id_stawka_vatColumn),Integer)
            End Get
            Set
                Me(Me.tablevat.id_stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property netto() As Decimal
            Get
                Return CType(Me(Me.tablevat.nettoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevat.nettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vat() As Decimal
            Get
                Return CType(Me(Me.tablevat.vatColumn),Decimal)
            End Get
            Set
                Me(Me.tablevat.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property brutto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevat.bruttoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brutto' in table 'vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevat.bruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property detaliczna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevat.detalicznaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detaliczna' in table 'vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevat.detalicznaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbruttoNull() As Boolean
            Return Me.IsNull(Me.tablevat.bruttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbruttoNull()
            Me(Me.tablevat.bruttoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdetalicznaNull() As Boolean
            Return Me.IsNull(Me.tablevat.detalicznaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdetalicznaNull()
            Me(Me.tablevat.detalicznaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Public Class konta_bankoweRow
        Inherits Global.System.Data.DataRow
        
        Private tablekonta_bankowe As konta_bankoweDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekonta_bankowe = CType(Me.Table,konta_bankoweDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto_bankowe() As Integer
            Get
                Return CType(Me(Me.tablekonta_bankowe.id_konto_bankoweColumn),Integer)
            End Get
            Set
                Me(Me.tablekonta_bankowe.id_konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_bankowe() As String
            Get
                Return CType(Me(Me.tablekonta_bankowe.konto_bankoweColumn),String)
            End Get
            Set
                Me(Me.tablekonta_bankowe.konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operacja() As String
            Get
                Return CType(Me(Me.tablekonta_bankowe.operacjaColumn),String)
            End Get
            Set
                Me(Me.tablekonta_bankowe.operacjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_kontrahenta() As String
            Get
                Return CType(Me(Me.tablekonta_bankowe.nazwa_kontrahentaColumn),String)
            End Get
            Set
                Me(Me.tablekonta_bankowe.nazwa_kontrahentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_operacji() As String
            Get
                Return CType(Me(Me.tablekonta_bankowe.nazwa_operacjiColumn),String)
            End Get
            Set
                Me(Me.tablekonta_bankowe.nazwa_operacjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablekonta_bankowe.kontoColumn),String)
            End Get
            Set
                Me(Me.tablekonta_bankowe.kontoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Public Class dekretyRow
        Inherits Global.System.Data.DataRow
        
        Private tabledekrety As dekretyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledekrety = CType(Me.Table,dekretyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret() As Integer
            Get
                Return CType(Me(Me.tabledekrety.id_dekretColumn),Integer)
            End Get
            Set
                Me(Me.tabledekrety.id_dekretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwota() As Decimal
            Get
                Return CType(Me(Me.tabledekrety.kwotaColumn),Decimal)
            End Get
            Set
                Me(Me.tabledekrety.kwotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tresc() As String
            Get
                Return CType(Me(Me.tabledekrety.trescColumn),String)
            End Get
            Set
                Me(Me.tabledekrety.trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uwagi() As String
            Get
                Return CType(Me(Me.tabledekrety.uwagiColumn),String)
            End Get
            Set
                Me(Me.tabledekrety.uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekret_rozliczenia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledekrety.id_dekret_rozliczeniaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_dekret_rozliczenia' in table 'dekrety' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledekrety.id_dekret_rozliczeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property odsetki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledekrety.odsetkiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odsetki' in table 'dekrety' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledekrety.odsetkiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pomoc_odsetki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledekrety.pomoc_odsetkiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pomoc_odsetki' in table 'dekrety' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledekrety.pomoc_odsetkiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pomoc_kwota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledekrety.pomoc_kwotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pomoc_kwota' in table 'dekrety' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledekrety.pomoc_kwotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_dekret_rozliczeniaNull() As Boolean
            Return Me.IsNull(Me.tabledekrety.id_dekret_rozliczeniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_dekret_rozliczeniaNull()
            Me(Me.tabledekrety.id_dekret_rozliczeniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsodsetkiNull() As Boolean
            Return Me.IsNull(Me.tabledekrety.odsetkiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetodsetkiNull()
            Me(Me.tabledekrety.odsetkiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispomoc_odsetkiNull() As Boolean
            Return Me.IsNull(Me.tabledekrety.pomoc_odsetkiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpomoc_odsetkiNull()
            Me(Me.tabledekrety.pomoc_odsetkiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispomoc_kwotaNull() As Boolean
            Return Me.IsNull(Me.tabledekrety.pomoc_kwotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpomoc_kwotaNull()
            Me(Me.tabledekrety.pomoc_kwotaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_dekretowanie_bufor_atrybutyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_dekretowanie_bufor_atrybuty As fk_dekretowanie_bufor_atrybutyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_dekretowanie_bufor_atrybuty = CType(Me.Table,fk_dekretowanie_bufor_atrybutyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dekretowanie_bufor() As Integer
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.id_dekretowanie_buforColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.id_dekretowanie_buforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_wykonania_dekretu() As Date
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.data_wykonania_dekretuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.data_wykonania_dekretuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_dekretu() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.nazwa_dekretuColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.nazwa_dekretuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tryb_zapisu() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.tryb_zapisuColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.tryb_zapisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rodzaj_atrybutu() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.rodzaj_atrybutuColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.rodzaj_atrybutuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atrybut() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.atrybutColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.atrybutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_kontrahenta() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.nazwa_kontrahentaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.nazwa_kontrahentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.kod_pocztowyColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.kod_pocztowyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
