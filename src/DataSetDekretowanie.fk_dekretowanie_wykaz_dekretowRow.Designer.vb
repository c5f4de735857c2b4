Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_dekretowanie_buforRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkwota_walutyNull()
            Me(Me.tablefk_dekretowanie_bufor.kwota_walutyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsoperacjaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.operacjaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetoperacjaNull()
            Me(Me.tablefk_dekretowanie_bufor.operacjaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsreferencjeNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.referencjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetreferencjeNull()
            Me(Me.tablefk_dekretowanie_bufor.referencjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskomentarzNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.komentarzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkomentarzNull()
            Me(Me.tablefk_dekretowanie_bufor.komentarzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_operacjiNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.nazwa_operacjiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_operacjiNull()
            Me(Me.tablefk_dekretowanie_bufor.nazwa_operacjiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswalutaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.walutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwalutaNull()
            Me(Me.tablefk_dekretowanie_bufor.walutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskursNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_bufor.kursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkursNull()
            Me(Me.tablefk_dekretowanie_bufor.kursColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_dekretowanie_wykaz_dekretowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_dekretowanie_wykaz_dekretow As fk_dekretowanie_wykaz_dekretowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_dekretowanie_wykaz_dekretow = CType(Me.Table,fk_dekretowanie_wykaz_dekretowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tytul() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_dekretow.tytulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tytul' in table 'fk_dekretowanie_wykaz_dekretow' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_dekretow.tytulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_dekretow.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_dekretowanie_wykaz_dekretow' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_dekretow.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstytulNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_dekretow.tytulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettytulNull()
            Me(Me.tablefk_dekretowanie_wykaz_dekretow.tytulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_dekretow.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_dekretowanie_wykaz_dekretow.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_dekretowanie_wykaz_brakujacych_kontRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_dekretowanie_wykaz_brakujacych_kont As fk_dekretowanie_wykaz_brakujacych_kontDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_dekretowanie_wykaz_brakujacych_kont = CType(Me.Table,fk_dekretowanie_wykaz_brakujacych_kontDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto' in table 'fk_dekretowanie_wykaz_brakujacych_kont'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_kontrahenta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nazwa_kontrahentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_kontrahenta' in table 'fk_dekretowanie_wykaz_brakuja"& _ 
                            "cych_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nazwa_kontrahentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kod_pocztowy() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kod_pocztowyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod_pocztowy' in table 'fk_dekretowanie_wykaz_brakujacych_"& _ 
                            "kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kod_pocztowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property miejscowosc() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.miejscowoscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miejscowosc' in table 'fk_dekretowanie_wykaz_brakujacych_k"& _ 
                            "ont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.miejscowoscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property adres() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.adresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adres' in table 'fk_dekretowanie_wykaz_brakujacych_kont' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nip' in table 'fk_dekretowanie_wykaz_brakujacych_kont' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto_bankowe() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.konto_bankoweColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'konto_bankowe' in table 'fk_dekretowanie_wykaz_brakujacych"& _ 
                            "_kont' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.konto_bankoweColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IskontoNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetkontoNull()
            Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_kontrahentaNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nazwa_kontrahentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_kontrahentaNull()
            Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nazwa_kontrahentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskod_pocztowyNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kod_pocztowyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkod_pocztowyNull()
            Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.kod_pocztowyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmiejscowoscNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.miejscowoscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmiejscowoscNull()
            Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.miejscowoscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsadresNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.adresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetadresNull()
            Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.adresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnipNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnipNull()
            Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.nipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskonto_bankoweNull() As Boolean
            Return Me.IsNull(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.konto_bankoweColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkonto_bankoweNull()
            Me(Me.tablefk_dekretowanie_wykaz_brakujacych_kont.konto_bankoweColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class bazyRow
        Inherits Global.System.Data.DataRow
        
        Private tablebazy As bazyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebazy = CType(Me.Table,bazyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_baza() As Integer
            Get
                Return CType(Me(Me.tablebazy.id_bazaColumn),Integer)
            End Get
            Set
                Me(Me.tablebazy.id_bazaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property serwer() As String
            Get
                Return CType(Me(Me.tablebazy.serwerColumn),String)
            End Get
            Set
                Me(Me.tablebazy.serwerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property baza() As String
            Get
                Return CType(Me(Me.tablebazy.bazaColumn),String)
            End Get
            Set
                Me(Me.tablebazy.bazaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class miejscaRow
        Inherits Global.System.Data.DataRow
        
        Private tablemiejsca As miejscaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemiejsca = CType(Me.Table,miejscaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_miejsce() As Integer
            Get
                Return CType(Me(Me.tablemiejsca.id_miejsceColumn),Integer)
            End Get
            Set
                Me(Me.tablemiejsca.id_miejsceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_miejsca() As Integer
            Get
                Return CType(Me(Me.tablemiejsca.typ_miejscaColumn),Integer)
            End Get
            Set
                Me(Me.tablemiejsca.typ_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_miejsca() As String
            Get
                Return CType(Me(Me.tablemiejsca.symbol_miejscaColumn),String)
            End Get
            Set
                Me(Me.tablemiejsca.symbol_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_miejsca() As String
            Get
                Return CType(Me(Me.tablemiejsca.nazwa_miejscaColumn),String)
            End Get
            Set
                Me(Me.tablemiejsca.nazwa_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_baza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemiejsca.id_bazaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_baza' in table 'miejsca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemiejsca.id_bazaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_magazynu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemiejsca.numer_magazynuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_magazynu' in table 'miejsca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemiejsca.numer_magazynuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property infiks_xx() As String
            Get
                Return CType(Me(Me.tablemiejsca.infiks_xxColumn),String)
            End Get
            Set
                Me(Me.tablemiejsca.infiks_xxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_bazaNull() As Boolean
            Return Me.IsNull(Me.tablemiejsca.id_bazaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_bazaNull()
            Me(Me.tablemiejsca.id_bazaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_magazynuNull() As Boolean
            Return Me.IsNull(Me.tablemiejsca.numer_magazynuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_magazynuNull()
            Me(Me.tablemiejsca.numer_magazynuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class operacjeRow
        Inherits Global.System.Data.DataRow
        
        Private tableoperacje As operacjeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableoperacje = CType(Me.Table,operacjeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_operacja() As Integer
            Get
                Return CType(Me(Me.tableoperacje.id_operacjaColumn),Integer)
            End Get
            Set
                Me(Me.tableoperacje.id_operacjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_miejsca() As Integer
            Get
                Return CType(Me(Me.tableoperacje.typ_miejscaColumn),Integer)
            End Get
            Set
                Me(Me.tableoperacje.typ_miejscaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property symbol_operacji() As String
            Get
                Return CType(Me(Me.tableoperacje.symbol_operacjiColumn),String)
            End Get
            Set
                Me(Me.tableoperacje.symbol_operacjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_operacji() As String
            Get
                Return CType(Me(Me.tableoperacje.nazwa_operacjiColumn),String)
            End Get
            Set
                Me(Me.tableoperacje.nazwa_operacjiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
