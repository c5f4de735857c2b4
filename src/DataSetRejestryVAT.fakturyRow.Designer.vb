Option Strict Off
Option Explicit On

Partial Public Class DataSetRejestryVAT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_rejestry_vat_wykaz_fakturRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_rejestry_vat_wykaz_faktur = CType(Me.Table,fk_rejestry_vat_wykaz_fakturDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_faktura() As Integer
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_fakturaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_fakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_bilansowy() As Integer
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_okres_bilansowyColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_okres_bilansowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres() As Integer
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_okresColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_okresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dokument() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_dokumentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_dokument' in table 'fk_rejestry_vat_wykaz_faktur' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rejestr() As String
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.rejestrColumn),String)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_faktury() As String
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.numer_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.numer_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dotyczy_faktury() As String
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.dotyczy_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.dotyczy_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.data1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data1' in table 'fk_rejestry_vat_wykaz_faktur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.data2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data2' in table 'fk_rejestry_vat_wykaz_faktur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.data2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data3() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.data3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data3' in table 'fk_rejestry_vat_wykaz_faktur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.data3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_rejestry_vat_wykaz_faktur.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_rejestry_vat_wykaz_faktur.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_dokumentNull() As Boolean
            Return Me.IsNull(Me.tablefk_rejestry_vat_wykaz_faktur.id_dokumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_dokumentNull()
            Me(Me.tablefk_rejestry_vat_wykaz_faktur.id_dokumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata1Null() As Boolean
            Return Me.IsNull(Me.tablefk_rejestry_vat_wykaz_faktur.data1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata1Null()
            Me(Me.tablefk_rejestry_vat_wykaz_faktur.data1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata2Null() As Boolean
            Return Me.IsNull(Me.tablefk_rejestry_vat_wykaz_faktur.data2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata2Null()
            Me(Me.tablefk_rejestry_vat_wykaz_faktur.data2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata3Null() As Boolean
            Return Me.IsNull(Me.tablefk_rejestry_vat_wykaz_faktur.data3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata3Null()
            Me(Me.tablefk_rejestry_vat_wykaz_faktur.data3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fakturyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefaktury As fakturyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefaktury = CType(Me.Table,fakturyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_faktura() As Integer
            Get
                Return CType(Me(Me.tablefaktury.id_fakturaColumn),Integer)
            End Get
            Set
                Me(Me.tablefaktury.id_fakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres() As Integer
            Get
                Return CType(Me(Me.tablefaktury.id_okresColumn),Integer)
            End Get
            Set
                Me(Me.tablefaktury.id_okresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres_rozliczenia() As Integer
            Get
                Return CType(Me(Me.tablefaktury.id_okres_rozliczeniaColumn),Integer)
            End Get
            Set
                Me(Me.tablefaktury.id_okres_rozliczeniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rejestr() As Integer
            Get
                Return CType(Me(Me.tablefaktury.id_rejestrColumn),Integer)
            End Get
            Set
                Me(Me.tablefaktury.id_rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_dokument() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefaktury.id_dokumentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_dokument' in table 'faktury' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefaktury.id_dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_konto() As Integer
            Get
                Return CType(Me(Me.tablefaktury.id_kontoColumn),Integer)
            End Get
            Set
                Me(Me.tablefaktury.id_kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefaktury.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefaktury.numer_pozycjiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_faktury() As String
            Get
                Return CType(Me(Me.tablefaktury.numer_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefaktury.numer_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dotyczy_faktury() As String
            Get
                Return CType(Me(Me.tablefaktury.dotyczy_fakturyColumn),String)
            End Get
            Set
                Me(Me.tablefaktury.dotyczy_fakturyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefaktury.data1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data1' in table 'faktury' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefaktury.data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefaktury.data2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data2' in table 'faktury' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefaktury.data2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data3() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefaktury.data3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data3' in table 'faktury' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefaktury.data3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_dokumentNull() As Boolean
            Return Me.IsNull(Me.tablefaktury.id_dokumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_dokumentNull()
            Me(Me.tablefaktury.id_dokumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata1Null() As Boolean
            Return Me.IsNull(Me.tablefaktury.data1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata1Null()
            Me(Me.tablefaktury.data1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata2Null() As Boolean
            Return Me.IsNull(Me.tablefaktury.data2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata2Null()
            Me(Me.tablefaktury.data2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdata3Null() As Boolean
            Return Me.IsNull(Me.tablefaktury.data3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdata3Null()
            Me(Me.tablefaktury.data3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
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
                Return CType(Me(Me.tablevat.bruttoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevat.bruttoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wydruk_rejestr_vatRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wydruk_rejestr_vat As fk_wydruk_rejestr_vatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wydruk_rejestr_vat = CType(Me.Table,fk_wydruk_rejestr_vatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_okres() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.id_okresColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.id_okresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_rejestr() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.id_rejestrColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.id_rejestrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_faktura() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.id_fakturaColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.id_fakturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_vat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.id_vatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_vat' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.id_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_stawka_vat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.id_stawka_vatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_stawka_vat' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.id_stawka_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nip() As String
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.nipColumn),String)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wydruk_rejestr_vat.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wydruk_rejestr_vat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numer_pozycji() As Integer
            Get
                Return CType(Me(Me.tablefk_wydruk_rejestr_vat.numer_pozycjiColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wydruk_rejestr_vat.numer_pozycjiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
