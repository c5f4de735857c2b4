Partial Public Class DataSetWspolne
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_wspolne_dane_firmyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_ulica() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_ulicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_ulica' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_ulicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_numer_domu() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_numer_domuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_numer_domu' in table 'fk_wspolne_dane_firmy' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_numer_domuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_numer_lokalu() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_numer_lokaluColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_numer_lokalu' in table 'fk_wspolne_dane_firmy' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_numer_lokaluColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_poczta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_pocztaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_poczta' in table 'fk_wspolne_dane_firmy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_pocztaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_urzad_skarbowy() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_urzad_skarbowyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma_urzad_skarbowy' in table 'fk_wspolne_dane_firmy' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_urzad_skarbowyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property firma_adres() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_dane_firmy.firma_adresColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_dane_firmy.firma_adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_nazwa_skroconaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_nazwa_skroconaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_nazwa_skroconaNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_nazwa_skroconaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_nazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_nazwaNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_nazwaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_miejscowoscNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_miejscowoscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_miejscowoscNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_miejscowoscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_kod_pocztowyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_kod_pocztowyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_kod_pocztowyNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_kod_pocztowyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_nipNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_nipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_nipNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_nipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_regonNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_regonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_regonNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_regonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_krajNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_krajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_krajNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_krajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_wojewodztwoNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_wojewodztwoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_wojewodztwoNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_wojewodztwoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_powiatNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_powiatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_powiatNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_powiatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_gminaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_gminaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_gminaNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_gminaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_ulicaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_ulicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_ulicaNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_ulicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_numer_domuNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_numer_domuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_numer_domuNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_numer_domuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_numer_lokaluNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_numer_lokaluColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_numer_lokaluNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_numer_lokaluColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_pocztaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_pocztaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_pocztaNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_pocztaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfirma_urzad_skarbowyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_dane_firmy.firma_urzad_skarbowyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfirma_urzad_skarbowyNull()
            Me(Me.tablefk_wspolne_dane_firmy.firma_urzad_skarbowyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_funkcjeRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_funkcje As fk_wspolne_funkcjeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_funkcje = CType(Me.Table,fk_wspolne_funkcjeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wynik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_funkcje.wynikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wynik' in table 'fk_wspolne_funkcje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_funkcje.wynikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IswynikNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_funkcje.wynikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetwynikNull()
            Me(Me.tablefk_wspolne_funkcje.wynikColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_strony_kodoweRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_strony_kodowe As fk_wspolne_strony_kodoweDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_strony_kodowe = CType(Me.Table,fk_wspolne_strony_kodoweDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property strona_kodowa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_strony_kodowe.strona_kodowaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'strona_kodowa' in table 'fk_wspolne_strony_kodowe' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_strony_kodowe.strona_kodowaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstrona_kodowaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_strony_kodowe.strona_kodowaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstrona_kodowaNull()
            Me(Me.tablefk_wspolne_strony_kodowe.strona_kodowaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_typy_obrotowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_typy_obrotow As fk_wspolne_typy_obrotowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_typy_obrotow = CType(Me.Table,fk_wspolne_typy_obrotowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typ_obrotow() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_typy_obrotow.typ_obrotowColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_obrotow.typ_obrotowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa_obrotow() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_typy_obrotow.nazwa_obrotowColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_obrotow.nazwa_obrotowColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_sposoby_zaplatyRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_sposoby_zaplaty As fk_wspolne_sposoby_zaplatyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_sposoby_zaplaty = CType(Me.Table,fk_wspolne_sposoby_zaplatyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_sposob_zaplaty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_sposoby_zaplaty.id_sposob_zaplatyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_sposob_zaplaty' in table 'fk_wspolne_sposoby_zaplaty' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_sposoby_zaplaty.id_sposob_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sposob_zaplaty() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_sposoby_zaplaty.sposob_zaplatyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_sposoby_zaplaty.sposob_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property v_sposob_zaplaty() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_sposoby_zaplaty.v_sposob_zaplatyColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_sposoby_zaplaty.v_sposob_zaplatyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_sposob_zaplatyNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_sposoby_zaplaty.id_sposob_zaplatyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_sposob_zaplatyNull()
            Me(Me.tablefk_wspolne_sposoby_zaplaty.id_sposob_zaplatyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fk_wspolne_typy_zlego_dluguRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_typy_zlego_dlugu As fk_wspolne_typy_zlego_dluguDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_typy_zlego_dlugu = CType(Me.Table,fk_wspolne_typy_zlego_dluguDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_typ() As Integer
            Get
                Return CType(Me(Me.tablefk_wspolne_typy_zlego_dlugu.id_typColumn),Integer)
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_zlego_dlugu.id_typColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nazwa() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_typy_zlego_dlugu.nazwaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwa' in table 'fk_wspolne_typy_zlego_dlugu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_typy_zlego_dlugu.nazwaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnazwaNull() As Boolean
            Return Me.IsNull(Me.tablefk_wspolne_typy_zlego_dlugu.nazwaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnazwaNull()
            Me(Me.tablefk_wspolne_typy_zlego_dlugu.nazwaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fk_wspolne_kontrola_duplikatowRow
        Inherits Global.System.Data.DataRow
        
        Private tablefk_wspolne_kontrola_duplikatow As fk_wspolne_kontrola_duplikatowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefk_wspolne_kontrola_duplikatow = CType(Me.Table,fk_wspolne_kontrola_duplikatowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dokument() As String
            Get
                Try 
                    Return CType(Me(Me.tablefk_wspolne_kontrola_duplikatow.dokumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dokument' in table 'fk_wspolne_kontrola_duplikatow' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefk_wspolne_kontrola_duplikatow.dokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property konto() As String
            Get
                Return CType(Me(Me.tablefk_wspolne_kontrola_duplikatow.kontoColumn),String)
            End Get
            Set
                Me(Me.tablefk_wspolne_kontrola_duplikatow.kontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property data_dokumentu() As Date
            Get
                Return CType(Me(Me.tablefk_wspolne_kontrola_duplikatow.data_dokumentuColumn),Date)
            End Get
            Set
                Me(Me.tablefk_wspolne_kontrola_duplikatow.data_dokumentuColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
