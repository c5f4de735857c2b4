Option Strict Off
Option Explicit On

Partial Public Class DataSetWspolne
    Inherits Global.System.Data.DataSet
    
    Public Class fk_wspolne_typy_rejestrowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_typy_rejestrow As fk_wspolne_typy_rejestrowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_typy_rejestrow = CType(Me.Table,fk_wspolne_typy_rejestrowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_rejestru() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_typy_rejestrow.typ_rejestruColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_rejestrow.typ_rejestruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_typu_rejestru() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_typy_rejestrow.nazwa_typu_rejestruColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_rejestrow.nazwa_typu_rejestruColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_dziennikiRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_dzienniki As fk_wspolne_dziennikiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_dzienniki = CType(Me.Table,fk_wspolne_dziennikiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dziennik() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_dzienniki.id_dziennikColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_dzienniki.id_dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_dzienniki.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_dzienniki.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_dzienniki.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_dzienniki.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_dziennika() As Byte
            Get
                Return CType(Me(Me.tablefk_wspolne_dzienniki.typ_dziennikaColumn),Byte)
            End Get
            Set
                Me(Me.tablefk_wspolne_dzienniki.typ_dziennikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_dziennika() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_dzienniki.nazwa_dziennikaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_dzienniki.nazwa_dziennikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_nazwa_dziennika() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dzienniki.v_nazwa_dziennikaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'v_nazwa_dziennika' in table 'fk_wspolne_dzienniki' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dzienniki.v_nazwa_dziennikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isv_nazwa_dziennikaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dzienniki.v_nazwa_dziennikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setv_nazwa_dziennikaNull()
            Me(Me.tablefk_wspolne_dzienniki.v_nazwa_dziennikaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_typy_dziennikowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_typy_dziennikow As fk_wspolne_typy_dziennikowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_typy_dziennikow = CType(Me.Table,fk_wspolne_typy_dziennikowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_dziennika() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_typy_dziennikow.typ_dziennikaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_dziennikow.typ_dziennikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_typu_dziennika() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_typy_dziennikow.nazwa_typu_dziennikaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_dziennikow.nazwa_typu_dziennikaColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_walutyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_waluty As fk_wspolne_walutyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_waluty = CType(Me.Table,fk_wspolne_walutyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_waluta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_waluty.id_walutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_waluta' in table 'fk_wspolne_waluty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_waluty.id_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property waluta() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_waluty.walutaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_waluty.walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_nazwa() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_waluty.v_nazwaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_waluty.v_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_waluty.id_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_walutaNull()
            Me(Me.tablefk_wspolne_waluty.id_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_rachunki_bankoweRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_rachunki_bankowe As fk_wspolne_rachunki_bankoweDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_rachunki_bankowe = CType(Me.Table,fk_wspolne_rachunki_bankoweDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rachunek_bankowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.id_rachunek_bankowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.id_rachunek_bankowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_rachunku() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.symbol_rachunkuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.symbol_rachunkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_rachunku() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.numer_rachunkuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.numer_rachunkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_banku() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.nazwa_bankuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.nazwa_bankuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property identyfikator_klienta() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.identyfikator_klientaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.identyfikator_klientaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_waluta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.id_walutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_waluta' in table 'fk_wspolne_rachunki_bankowe' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.id_walutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property procedura_eksportu() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.procedura_eksportuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.procedura_eksportuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property procedura_importu() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.procedura_importuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.procedura_importuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_nazwa_rachunku() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.v_nazwa_rachunkuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'v_nazwa_rachunku' in table 'fk_wspolne_rachunki_bankowe'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.v_nazwa_rachunkuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property strona_kodowa_importu() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.strona_kodowa_importuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.strona_kodowa_importuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dolaczanie_uwag() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rachunki_bankowe.dolaczanie_uwagColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rachunki_bankowe.dolaczanie_uwagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_walutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_rachunki_bankowe.id_walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_walutaNull()
            Me(Me.tablefk_wspolne_rachunki_bankowe.id_walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isv_nazwa_rachunkuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_rachunki_bankowe.v_nazwa_rachunkuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setv_nazwa_rachunkuNull()
            Me(Me.tablefk_wspolne_rachunki_bankowe.v_nazwa_rachunkuColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wspolne_dane_firmyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_dane_firmy As fk_wspolne_dane_firmyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_dane_firmy = CType(Me.Table,fk_wspolne_dane_firmyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_nazwa_skrocona() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_nazwa_skroconaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_nazwa_skrocona' in table 'fk_wspolne_dane_firmy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_nazwa_skroconaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_nazwa' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_miejscowosc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_miejscowoscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_miejscowosc' in table 'fk_wspolne_dane_firmy' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_kod_pocztowy() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_kod_pocztowyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_kod_pocztowy' in table 'fk_wspolne_dane_firmy' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_nip' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_regon() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_regonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_regon' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_regonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_kraj() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_krajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_kraj' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_krajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_wojewodztwo() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_wojewodztwoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_wojewodztwo' in table 'fk_wspolne_dane_firmy' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_wojewodztwoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_powiat() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_powiatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_powiat' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_powiatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_gmina() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_gminaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_gmina' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_gminaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
