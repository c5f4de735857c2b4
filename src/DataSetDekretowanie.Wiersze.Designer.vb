Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class arkusz_kontrolnyRow
        Inherits Global.System.Data.DataRow
        
        Private tablearkusz_kontrolny As arkusz_kontrolnyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearkusz_kontrolny = CType(Me.Table,arkusz_kontrolnyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_arkusz_kontrolny() As Integer
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.id_arkusz_kontrolnyColumn),Integer)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.id_arkusz_kontrolnyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_stawka_vat() As Integer
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.id_stawka_vatColumn),Integer)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.id_stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ilosc() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.iloscColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.iloscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cena_zakupu() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.cena_zakupuColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.cena_zakupuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cena_detaliczna() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.cena_detalicznaColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.cena_detalicznaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property netto() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.nettoColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.nettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vat() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.vatColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property brutto() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.bruttoColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.bruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property detaliczna() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.detalicznaColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.detalicznaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vat_detaliczny() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.vat_detalicznyColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.vat_detalicznyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property marza() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.marzaColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.marzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property procent() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.procentColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.procentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ilosc_w_opakowaniu() As Decimal
            Get
                Return CType(Me(Me.tablearkusz_kontrolny.ilosc_w_opakowaniuColumn),Decimal)
            End Get
            Set
                Me(Me.tablearkusz_kontrolny.ilosc_w_opakowaniuColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_dekretowanie_wykaz_atrybutowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_dekretowanie_wykaz_atrybutow As fk_dekretowanie_wykaz_atrybutowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_dekretowanie_wykaz_atrybutow = CType(Me.Table,fk_dekretowanie_wykaz_atrybutowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rodzaj_atrybutu() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.rodzaj_atrybutuColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.rodzaj_atrybutuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atrybut() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.atrybutColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.atrybutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.kod_pocztowyColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.miejscowoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_bankowe() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.konto_bankoweColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property komentarz() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_wykaz_atrybutow.komentarzColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_atrybutow.komentarzColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_dekretowanie_bufor_atrybutyRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.miejscowoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_bankowe() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.konto_bankoweColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property komentarz() As String
            Get
                Return CType(Me(Me.tablefk_dekretowanie_bufor_atrybuty.komentarzColumn),String)
            End Get
            Set
                Me(Me.tablefk_dekretowanie_bufor_atrybuty.komentarzColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
