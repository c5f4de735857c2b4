Option Strict Off
Option Explicit On

Partial Public Class DataSetRejestryVAT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wydruk_rejestr_vatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_faktury() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.numer_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.numer_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dotyczy_faktury() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.dotyczy_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.dotyczy_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.data1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data1' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.data2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data2' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.data2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data3() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.data3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data3' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.data3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stawka_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.stawka_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stawka_vat' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property netto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.nettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netto' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.nettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property brutto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.bruttoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brutto' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.bruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dziennik() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.dziennikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dziennik' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.dziennikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_dokumentu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.numer_dokumentuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numer_dokumentu' in table 'fk_wydruk_rejestr_vat' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.numer_dokumentuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_okresu() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.nazwa_okresuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa_okresu' in table 'fk_wydruk_rejestr_vat' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.nazwa_okresuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_vatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.id_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_vatNull()
            Me(Me.tablefk_wydruk_rejestr_vat.id_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_stawka_vatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.id_stawka_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_stawka_vatNull()
            Me(Me.tablefk_wydruk_rejestr_vat.id_stawka_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wydruk_rejestr_vat.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata1Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.data1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata1Null()
            Me(Me.tablefk_wydruk_rejestr_vat.data1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata2Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.data2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata2Null()
            Me(Me.tablefk_wydruk_rejestr_vat.data2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata3Null() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.data3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata3Null()
            Me(Me.tablefk_wydruk_rejestr_vat.data3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstawka_vatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.stawka_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstawka_vatNull()
            Me(Me.tablefk_wydruk_rejestr_vat.stawka_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetopisNull()
            Me(Me.tablefk_wydruk_rejestr_vat.opisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnettoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.nettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnettoNull()
            Me(Me.tablefk_wydruk_rejestr_vat.nettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvatNull()
            Me(Me.tablefk_wydruk_rejestr_vat.vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbruttoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.bruttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbruttoNull()
            Me(Me.tablefk_wydruk_rejestr_vat.bruttoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdziennikNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.dziennikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdziennikNull()
            Me(Me.tablefk_wydruk_rejestr_vat.dziennikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumer_dokumentuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.numer_dokumentuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumer_dokumentuNull()
            Me(Me.tablefk_wydruk_rejestr_vat.numer_dokumentuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnazwa_okresuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_rejestr_vat.nazwa_okresuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnazwa_okresuNull()
            Me(Me.tablefk_wydruk_rejestr_vat.nazwa_okresuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_sumy_rejestrow_vatRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_sumy_rejestrow_vat As fk_wydruk_sumy_rejestrow_vatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_sumy_rejestrow_vat = CType(Me.Table,fk_wydruk_sumy_rejestrow_vatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.id_okresColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.id_okresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rejestr() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.id_rejestrColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.id_rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.rejestrColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_rejestru() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.nazwa_rejestruColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.nazwa_rejestruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_stawka_vat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.id_stawka_vatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_stawka_vat' in table 'fk_wydruk_sumy_rejestrow_vat' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.id_stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stawka_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.stawka_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stawka_vat' in table 'fk_wydruk_sumy_rejestrow_vat' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property opis() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.opisColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property netto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.nettoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netto' in table 'fk_wydruk_sumy_rejestrow_vat' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.nettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vat' in table 'fk_wydruk_sumy_rejestrow_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property brutto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_sumy_rejestrow_vat.bruttoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brutto' in table 'fk_wydruk_sumy_rejestrow_vat' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_sumy_rejestrow_vat.bruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_stawka_vatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sumy_rejestrow_vat.id_stawka_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_stawka_vatNull()
            Me(Me.tablefk_wydruk_sumy_rejestrow_vat.id_stawka_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstawka_vatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sumy_rejestrow_vat.stawka_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstawka_vatNull()
            Me(Me.tablefk_wydruk_sumy_rejestrow_vat.stawka_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnettoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sumy_rejestrow_vat.nettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnettoNull()
            Me(Me.tablefk_wydruk_sumy_rejestrow_vat.nettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wydruk_sumy_rejestrow_vat.vatColumn)
        End Function
        
    End Class
    
End Class
