Option Strict Off
Option Explicit On

Partial Public Class DataSetWspolne
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wspolne_konta_syntetyczneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_nazwa_konta_syntetycznego() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_konta_syntetyczne.v_nazwa_konta_syntetycznegoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'v_nazwa_konta_syntetycznego' in table 'fk_wspolne_konta_syntet"& _ 
                            "yczne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_konta_syntetyczne.v_nazwa_konta_syntetycznegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isv_nazwa_konta_syntetycznegoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_konta_syntetyczne.v_nazwa_konta_syntetycznegoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setv_nazwa_konta_syntetycznegoNull()
            Me(Me.tablefk_wspolne_konta_syntetyczne.v_nazwa_konta_syntetycznegoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_kontaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_konta As fk_wspolne_kontaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_konta = CType(Me.Table,fk_wspolne_kontaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_poprzednie() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.konto_poprzednieColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.konto_poprzednieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_konta() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.nazwa_kontaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.kod_pocztowyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.miejscowoscColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_bankowe() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_konta.konto_bankoweColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_syntetyczne() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_konta.konto_syntetyczneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_syntetyczne' in table 'fk_wspolne_konta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.konto_syntetyczneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_nazwa_konta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_konta.v_nazwa_kontaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'v_nazwa_konta' in table 'fk_wspolne_konta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_konta.v_nazwa_kontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_syntetyczneNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_konta.konto_syntetyczneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_syntetyczneNull()
            Me(Me.tablefk_wspolne_konta.konto_syntetyczneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isv_nazwa_kontaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_konta.v_nazwa_kontaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setv_nazwa_kontaNull()
            Me(Me.tablefk_wspolne_konta.v_nazwa_kontaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_okresy_bilansoweRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_okresy_bilansowe As fk_wspolne_okresy_bilansoweDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_okresy_bilansowe = CType(Me.Table,fk_wspolne_okresy_bilansoweDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_okresu_bilansowego() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.nazwa_okresu_bilansowegoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.nazwa_okresu_bilansowegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rok_od() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.rok_odColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.rok_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miesiac_od() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.miesiac_odColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.miesiac_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rok_do() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.rok_doColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.rok_doColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miesiac_do() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.miesiac_doColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.miesiac_doColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_okresu_bilansowego() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.numer_okresu_bilansowegoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_okresu_bilansowego' in table 'fk_wspolne_okresy_bilansowe"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.numer_okresu_bilansowegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_nazwa_okresu_bilansowego() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_okresy_bilansowe.v_nazwa_okresu_bilansowegoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_okresy_bilansowe.v_nazwa_okresu_bilansowegoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_okresu_bilansowegoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_okresy_bilansowe.numer_okresu_bilansowegoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_okresu_bilansowegoNull()
            Me(Me.tablefk_wspolne_okresy_bilansowe.numer_okresu_bilansowegoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_naglowek_wydrukowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_naglowek_wydrukow As fk_wspolne_naglowek_wydrukowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_naglowek_wydrukow = CType(Me.Table,fk_wspolne_naglowek_wydrukowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek1() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek1Column),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek2' in table 'fk_wspolne_naglowek_wydrukow' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property naglowek3() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naglowek3' in table 'fk_wspolne_naglowek_wydrukow' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek2Null() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_naglowek_wydrukow.naglowek2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek2Null()
            Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnaglowek3Null() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_naglowek_wydrukow.naglowek3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnaglowek3Null()
            Me(Me.tablefk_wspolne_naglowek_wydrukow.naglowek3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class obiektyRow
        Inherits Global.System.Data.DataRow
        
        Private tableobiekty As obiektyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableobiekty = CType(Me.Table,obiektyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property klucz() As String
            Get
                Return CType(Me(Me.tableobiekty.kluczColumn),String)
            End Get
            Set
                Me(Me.tableobiekty.kluczColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wartosc_varchar() As String
            Get
                Try 
                    Return CType(Me(Me.tableobiekty.wartosc_varcharColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wartosc_varchar' in table 'obiekty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobiekty.wartosc_varcharColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswartosc_varcharNull() As Boolean
            Return Me.IsNull(Me.tableobiekty.wartosc_varcharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwartosc_varcharNull()
            Me(Me.tableobiekty.wartosc_varcharColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_rejestryRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_rejestry As fk_wspolne_rejestryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_rejestry = CType(Me.Table,fk_wspolne_rejestryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rejestr() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_rejestry.id_rejestrColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_rejestry.id_rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_rejestry.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_rejestry.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rejestry.rejestrColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rejestry.rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_rejestru() As Byte
            Get
                Return CType(Me(Me.tablefk_wspolne_rejestry.typ_rejestruColumn),Byte)
            End Get
            Set
                Me(Me.tablefk_wspolne_rejestry.typ_rejestruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_rejestru() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_rejestry.nazwa_rejestruColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_rejestry.nazwa_rejestruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_nazwa_rejestru() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_rejestry.v_nazwa_rejestruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'v_nazwa_rejestru' in table 'fk_wspolne_rejestry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_rejestry.v_nazwa_rejestruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isv_nazwa_rejestruNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_rejestry.v_nazwa_rejestruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setv_nazwa_rejestruNull()
            Me(Me.tablefk_wspolne_rejestry.v_nazwa_rejestruColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_stawki_vatRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_stawki_vat As fk_wspolne_stawki_vatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_stawki_vat = CType(Me.Table,fk_wspolne_stawki_vatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_stawka_vat() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_stawki_vat.id_stawka_vatColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_stawki_vat.id_stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stawka_vat() As Decimal
            Get
                Return CType(Me(Me.tablefk_wspolne_stawki_vat.stawka_vatColumn),Decimal)
            End Get
            Set
                Me(Me.tablefk_wspolne_stawki_vat.stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_stawki_vat.kodColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_stawki_vat.kodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property opis() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_stawki_vat.opisColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_stawki_vat.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_opis() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_stawki_vat.v_opisColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_stawki_vat.v_opisColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
