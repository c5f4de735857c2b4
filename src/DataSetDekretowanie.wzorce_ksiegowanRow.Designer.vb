Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Public Class wzorce_ksiegowanRow
        Inherits Global.System.Data.DataRow
        
        Private tablewzorce_ksiegowan As wzorce_ksiegowanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablewzorce_ksiegowan = CType(Me.Table,wzorce_ksiegowanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_wzorzec_ksiegowania() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan.id_wzorzec_ksiegowaniaColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan.id_wzorzec_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_miejsca() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan.typ_miejscaColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan.typ_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_wzorca_ksiegowania() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan.symbol_wzorca_ksiegowaniaColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan.symbol_wzorca_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_wzorca_ksiegowania() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan.nazwa_wzorca_ksiegowaniaColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan.nazwa_wzorca_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan.kierunekColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class polecenia_ksiegowaniaRow
        Inherits Global.System.Data.DataRow
        
        Private tablepolecenia_ksiegowania As polecenia_ksiegowaniaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepolecenia_ksiegowania = CType(Me.Table,polecenia_ksiegowaniaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_polecenie_ksiegowania() As Integer
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.id_polecenie_ksiegowaniaColumn),Integer)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.id_polecenie_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_miejsce() As Integer
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.id_miejsceColumn),Integer)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.id_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_operacja() As Integer
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.id_operacjaColumn),Integer)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.id_operacjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_wzorzec_ksiegowania() As Integer
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.id_wzorzec_ksiegowaniaColumn),Integer)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.id_wzorzec_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.rejestrColumn),String)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property infiks_yy() As String
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.infiks_yyColumn),String)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.infiks_yyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_miejsca() As Integer
            Get
                Return CType(Me(Me.tablepolecenia_ksiegowania.typ_miejscaColumn),Integer)
            End Get
            Set
                Me(Me.tablepolecenia_ksiegowania.typ_miejscaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class elementyRow
        Inherits Global.System.Data.DataRow
        
        Private tableelementy As elementyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableelementy = CType(Me.Table,elementyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_element() As Integer
            Get
                Return CType(Me(Me.tableelementy.id_elementColumn),Integer)
            End Get
            Set
                Me(Me.tableelementy.id_elementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_miejsca() As Integer
            Get
                Return CType(Me(Me.tableelementy.typ_miejscaColumn),Integer)
            End Get
            Set
                Me(Me.tableelementy.typ_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_elementu() As Integer
            Get
                Return CType(Me(Me.tableelementy.typ_elementuColumn),Integer)
            End Get
            Set
                Me(Me.tableelementy.typ_elementuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_elementu() As String
            Get
                Return CType(Me(Me.tableelementy.symbol_elementuColumn),String)
            End Get
            Set
                Me(Me.tableelementy.symbol_elementuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_elementu() As String
            Get
                Return CType(Me(Me.tableelementy.nazwa_elementuColumn),String)
            End Get
            Set
                Me(Me.tableelementy.nazwa_elementuColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class wzorce_ksiegowan_pozycjeRow
        Inherits Global.System.Data.DataRow
        
        Private tablewzorce_ksiegowan_pozycje As wzorce_ksiegowan_pozycjeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablewzorce_ksiegowan_pozycje = CType(Me.Table,wzorce_ksiegowan_pozycjeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_wzorzec_ksiegowania_pozycja() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.id_wzorzec_ksiegowania_pozycjaColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.id_wzorzec_ksiegowania_pozycjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_wzorzec_ksiegowania() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.id_wzorzec_ksiegowaniaColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.id_wzorzec_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property strona() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.stronaColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.stronaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.kontoColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_element_kwota() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.id_element_kwotaColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.id_element_kwotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_element_tresc() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.id_element_trescColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.id_element_trescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_element_uwagi() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.id_element_uwagiColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.id_element_uwagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_element_warunek() As Integer
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.id_element_warunekColumn),Integer)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.id_element_warunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property zaklad() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.zakladColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.zakladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wydzial() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.wydzialColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.wydzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dzial() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.dzialColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.dzialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property skladnik() As String
            Get
                Return CType(Me(Me.tablewzorce_ksiegowan_pozycje.skladnikColumn),String)
            End Get
            Set
                Me(Me.tablewzorce_ksiegowan_pozycje.skladnikColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_dekretowanie_wzorce_ksiegowania_dekretyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_dekretowanie_wzorce_ksiegowania_dekrety As fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety = CType(Me.Table,fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_wzorzec_ksiegowania_pozycja() As Integer
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_wzorzec_ksiegowania_pozycjaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_wzorzec_ksiegowania_pozycjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_miejsce() As Integer
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_miejsceColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_operacja() As Integer
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_operacjaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_operacjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_wzorzec_ksiegowania() As Integer
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_wzorzec_ksiegowaniaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_wzorzec_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_miejsca() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_miejscaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_miejsca() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_miejscaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_magazynu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.numer_magazynuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_magazynu' in table 'fk_dekretowanie_wzorce_ksiegowania_dek"& _ 
                            "rety' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.numer_magazynuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_baza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_bazaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_baza' in table 'fk_dekretowanie_wzorce_ksiegowania_dekrety' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.id_bazaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property infiks_xx() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.infiks_xxColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.infiks_xxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_operacji() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_operacjiColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_operacjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_operacji() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_operacjiColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_operacjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.rejestrColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property infiks_yy() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.infiks_yyColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.infiks_yyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_wzorca_ksiegowania() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_wzorca_ksiegowaniaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_wzorca_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_wzorca_ksiegowania() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_wzorca_ksiegowaniaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.nazwa_wzorca_ksiegowaniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kierunek() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.kierunekColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.kierunekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property strona() As Integer
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.stronaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.stronaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.kontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto' in table 'fk_dekretowanie_wzorce_ksiegowania_dekrety' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_elementu_kwota() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_kwotaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wzorce_ksiegowania_dekrety.symbol_elementu_kwotaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
