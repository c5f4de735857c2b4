Option Strict Off
Option Explicit On

Partial Public Class DataSetRejestryVAT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_sumy_rejestrow_vatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvatNull()
            Me(Me.tablefk_wydruk_sumy_rejestrow_vat.vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbruttoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sumy_rejestrow_vat.bruttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbruttoNull()
            Me(Me.tablefk_wydruk_sumy_rejestrow_vat.bruttoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wydruk_faktur_wg_kontrahentowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_faktur_wg_kontrahentow As fk_wydruk_faktur_wg_kontrahentowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_faktur_wg_kontrahentow = CType(Me.Table,fk_wydruk_faktur_wg_kontrahentowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.id_okresColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.id_okresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rejestr() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.id_rejestrColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.id_rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_faktura() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.id_fakturaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.id_fakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_faktur_wg_kontrahentow' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.rejestrColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_faktury() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.numer_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.numer_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dotyczy_faktury() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.dotyczy_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.dotyczy_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.data1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data1' in table 'fk_wydruk_faktur_wg_kontrahentow' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property netto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netto' in table 'fk_wydruk_faktur_wg_kontrahentow' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat' in table 'fk_wydruk_faktur_wg_kontrahentow' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property brutto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.bruttoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brutto' in table 'fk_wydruk_faktur_wg_kontrahentow' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.bruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_okresu() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nazwa_okresuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nazwa_okresuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_kontrahentow.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_kontrahentow.data1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata1Null()
            Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.data1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnettoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_kontrahentow.nettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnettoNull()
            Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.nettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_kontrahentow.vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvatNull()
            Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbruttoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_kontrahentow.bruttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbruttoNull()
            Me(Me.tablefk_wydruk_faktur_wg_kontrahentow.bruttoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wydruk_faktur_wg_dziennikowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_faktur_wg_dziennikow As fk_wydruk_faktur_wg_dziennikowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_faktur_wg_dziennikow = CType(Me.Table,fk_wydruk_faktur_wg_dziennikowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.id_okresColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.id_okresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rejestr() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.id_rejestrColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.id_rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_faktura() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.id_fakturaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.id_fakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.rejestrColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.dziennikColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.numer_dokumentuColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_dziennika() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.nazwa_dziennikaColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.nazwa_dziennikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_faktury() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.numer_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.numer_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dotyczy_faktury() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.dotyczy_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.dotyczy_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.data1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data1' in table 'fk_wydruk_faktur_wg_dziennikow' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property netto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.nettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netto' in table 'fk_wydruk_faktur_wg_dziennikow' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.nettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat' in table 'fk_wydruk_faktur_wg_dziennikow' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property brutto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.bruttoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brutto' in table 'fk_wydruk_faktur_wg_dziennikow' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.bruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_okresu() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_faktur_wg_dziennikow.nazwa_okresuColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_faktur_wg_dziennikow.nazwa_okresuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_dziennikow.data1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata1Null()
            Me(Me.tablefk_wydruk_faktur_wg_dziennikow.data1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnettoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_dziennikow.nettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnettoNull()
            Me(Me.tablefk_wydruk_faktur_wg_dziennikow.nettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_dziennikow.vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvatNull()
            Me(Me.tablefk_wydruk_faktur_wg_dziennikow.vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbruttoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_faktur_wg_dziennikow.bruttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbruttoNull()
            Me(Me.tablefk_wydruk_faktur_wg_dziennikow.bruttoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class rejestryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As rejestryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As rejestryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As rejestryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
