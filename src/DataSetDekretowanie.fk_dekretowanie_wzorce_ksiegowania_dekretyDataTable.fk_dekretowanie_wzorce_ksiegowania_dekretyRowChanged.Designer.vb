Option Strict Off
Option Explicit On

Partial Public Class DataSetDekretowanie
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wzorce_ksiegowania_dekretyRowChanged As fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wzorce_ksiegowania_dekretyRowDeleting As fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_dekretowanie_wzorce_ksiegowania_dekretyRowDeleted As fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_dekretowanie_wzorce_ksiegowania_dekretyRow(ByVal row As fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_dekretowanie_wzorce_ksiegowania_dekretyRow( _
                    ByVal id_wzorzec_ksiegowania_pozycja As Integer,  _
                    ByVal id_miejsce As Integer,  _
                    ByVal id_operacja As Integer,  _
                    ByVal id_wzorzec_ksiegowania As Integer,  _
                    ByVal symbol_miejsca As String,  _
                    ByVal nazwa_miejsca As String,  _
                    ByVal numer_magazynu As Integer,  _
                    ByVal id_baza As Integer,  _
                    ByVal infiks_xx As String,  _
                    ByVal symbol_operacji As String,  _
                    ByVal nazwa_operacji As String,  _
                    ByVal dziennik As String,  _
                    ByVal rejestr As String,  _
                    ByVal infiks_yy As String,  _
                    ByVal symbol_wzorca_ksiegowania As String,  _
                    ByVal nazwa_wzorca_ksiegowania As String,  _
                    ByVal kierunek As String,  _
                    ByVal strona As Integer,  _
                    ByVal konto As String,  _
                    ByVal symbol_elementu_kwota As String,  _
                    ByVal nazwa_elementu_kwota As String,  _
                    ByVal symbol_elementu_tresc As String,  _
                    ByVal nazwa_elementu_tresc As String,  _
                    ByVal symbol_elementu_uwagi As String,  _
                    ByVal nazwa_elementu_uwagi As String,  _
                    ByVal konto_istnieje As Integer,  _
                    ByVal symbol_elementu_warunek As String,  _
                    ByVal nazwa_elementu_warunek As String) As fk_dekretowanie_wzorce_ksiegowania_dekretyRow
            Dim rowfk_dekretowanie_wzorce_ksiegowania_dekretyRow As fk_dekretowanie_wzorce_ksiegowania_dekretyRow = CType(Me.NewRow,fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
            Dim columnValuesArray() As Object = New Object() {id_wzorzec_ksiegowania_pozycja, id_miejsce, id_operacja, id_wzorzec_ksiegowania, symbol_miejsca, nazwa_miejsca, numer_magazynu, id_baza, infiks_xx, symbol_operacji, nazwa_operacji, dziennik, rejestr, infiks_yy, symbol_wzorca_ksiegowania, nazwa_wzorca_ksiegowania, kierunek, strona, konto, symbol_elementu_kwota, nazwa_elementu_kwota, symbol_elementu_tresc, nazwa_elementu_tresc, symbol_elementu_uwagi, nazwa_elementu_uwagi, konto_istnieje, symbol_elementu_warunek, nazwa_elementu_warunek}
            rowfk_dekretowanie_wzorce_ksiegowania_dekretyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_dekretowanie_wzorce_ksiegowania_dekretyRow)
            Return rowfk_dekretowanie_wzorce_ksiegowania_dekretyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_wzorzec_ksiegowania_pozycja(ByVal id_wzorzec_ksiegowania_pozycja As Integer) As fk_dekretowanie_wzorce_ksiegowania_dekretyRow
            Return CType(Me.Rows.Find(New Object() {id_wzorzec_ksiegowania_pozycja}),fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable = CType(MyBase.Clone,fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_wzorzec_ksiegowania_pozycja = MyBase.Columns("id_wzorzec_ksiegowania_pozycja")
            Me.columnid_miejsce = MyBase.Columns("id_miejsce")
            Me.columnid_operacja = MyBase.Columns("id_operacja")
            Me.columnid_wzorzec_ksiegowania = MyBase.Columns("id_wzorzec_ksiegowania")
            Me.columnsymbol_miejsca = MyBase.Columns("symbol_miejsca")
            Me.columnnazwa_miejsca = MyBase.Columns("nazwa_miejsca")
            Me.columnnumer_magazynu = MyBase.Columns("numer_magazynu")
            Me.columnid_baza = MyBase.Columns("id_baza")
            Me.columninfiks_xx = MyBase.Columns("infiks_xx")
            Me.columnsymbol_operacji = MyBase.Columns("symbol_operacji")
            Me.columnnazwa_operacji = MyBase.Columns("nazwa_operacji")
            Me.columndziennik = MyBase.Columns("dziennik")
            Me.columnrejestr = MyBase.Columns("rejestr")
            Me.columninfiks_yy = MyBase.Columns("infiks_yy")
            Me.columnsymbol_wzorca_ksiegowania = MyBase.Columns("symbol_wzorca_ksiegowania")
            Me.columnnazwa_wzorca_ksiegowania = MyBase.Columns("nazwa_wzorca_ksiegowania")
            Me.columnkierunek = MyBase.Columns("kierunek")
            Me.columnstrona = MyBase.Columns("strona")
            Me.columnkonto = MyBase.Columns("konto")
            Me.columnsymbol_elementu_kwota = MyBase.Columns("symbol_elementu_kwota")
            Me.columnnazwa_elementu_kwota = MyBase.Columns("nazwa_elementu_kwota")
            Me.columnsymbol_elementu_tresc = MyBase.Columns("symbol_elementu_tresc")
            Me.columnnazwa_elementu_tresc = MyBase.Columns("nazwa_elementu_tresc")
            Me.columnsymbol_elementu_uwagi = MyBase.Columns("symbol_elementu_uwagi")
            Me.columnnazwa_elementu_uwagi = MyBase.Columns("nazwa_elementu_uwagi")
            Me.columnkonto_istnieje = MyBase.Columns("konto_istnieje")
            Me.columnsymbol_elementu_warunek = MyBase.Columns("symbol_elementu_warunek")
            Me.columnnazwa_elementu_warunek = MyBase.Columns("nazwa_elementu_warunek")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_wzorzec_ksiegowania_pozycja = New Global.System.Data.DataColumn("id_wzorzec_ksiegowania_pozycja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_wzorzec_ksiegowania_pozycja)
            Me.columnid_miejsce = New Global.System.Data.DataColumn("id_miejsce", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_miejsce)
            Me.columnid_operacja = New Global.System.Data.DataColumn("id_operacja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_operacja)
            Me.columnid_wzorzec_ksiegowania = New Global.System.Data.DataColumn("id_wzorzec_ksiegowania", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_wzorzec_ksiegowania)
            Me.columnsymbol_miejsca = New Global.System.Data.DataColumn("symbol_miejsca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_miejsca)
            Me.columnnazwa_miejsca = New Global.System.Data.DataColumn("nazwa_miejsca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_miejsca)
            Me.columnnumer_magazynu = New Global.System.Data.DataColumn("numer_magazynu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_magazynu)
            Me.columnid_baza = New Global.System.Data.DataColumn("id_baza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_baza)
            Me.columninfiks_xx = New Global.System.Data.DataColumn("infiks_xx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninfiks_xx)
            Me.columnsymbol_operacji = New Global.System.Data.DataColumn("symbol_operacji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_operacji)
            Me.columnnazwa_operacji = New Global.System.Data.DataColumn("nazwa_operacji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_operacji)
            Me.columndziennik = New Global.System.Data.DataColumn("dziennik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndziennik)
            Me.columnrejestr = New Global.System.Data.DataColumn("rejestr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrejestr)
            Me.columninfiks_yy = New Global.System.Data.DataColumn("infiks_yy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninfiks_yy)
            Me.columnsymbol_wzorca_ksiegowania = New Global.System.Data.DataColumn("symbol_wzorca_ksiegowania", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_wzorca_ksiegowania)
            Me.columnnazwa_wzorca_ksiegowania = New Global.System.Data.DataColumn("nazwa_wzorca_ksiegowania", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_wzorca_ksiegowania)
            Me.columnkierunek = New Global.System.Data.DataColumn("kierunek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkierunek)
            Me.columnstrona = New Global.System.Data.DataColumn("strona", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrona)
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnsymbol_elementu_kwota = New Global.System.Data.DataColumn("symbol_elementu_kwota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_elementu_kwota)
            Me.columnnazwa_elementu_kwota = New Global.System.Data.DataColumn("nazwa_elementu_kwota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_elementu_kwota)
            Me.columnsymbol_elementu_tresc = New Global.System.Data.DataColumn("symbol_elementu_tresc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_elementu_tresc)
            Me.columnnazwa_elementu_tresc = New Global.System.Data.DataColumn("nazwa_elementu_tresc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_elementu_tresc)
            Me.columnsymbol_elementu_uwagi = New Global.System.Data.DataColumn("symbol_elementu_uwagi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_elementu_uwagi)
            Me.columnnazwa_elementu_uwagi = New Global.System.Data.DataColumn("nazwa_elementu_uwagi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_elementu_uwagi)
            Me.columnkonto_istnieje = New Global.System.Data.DataColumn("konto_istnieje", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_istnieje)
            Me.columnsymbol_elementu_warunek = New Global.System.Data.DataColumn("symbol_elementu_warunek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymbol_elementu_warunek)
            Me.columnnazwa_elementu_warunek = New Global.System.Data.DataColumn("nazwa_elementu_warunek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_elementu_warunek)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_wzorzec_ksiegowania_pozycja}, true))
            Me.columnid_wzorzec_ksiegowania_pozycja.AllowDBNull = false
            Me.columnid_wzorzec_ksiegowania_pozycja.Unique = true
            Me.columnid_miejsce.AllowDBNull = false
            Me.columnid_operacja.AllowDBNull = false
            Me.columnid_wzorzec_ksiegowania.AllowDBNull = false
            Me.columnsymbol_miejsca.AllowDBNull = false
            Me.columnsymbol_miejsca.MaxLength = 20
            Me.columnnazwa_miejsca.AllowDBNull = false
            Me.columnnazwa_miejsca.MaxLength = 50
            Me.columninfiks_xx.AllowDBNull = false
            Me.columninfiks_xx.MaxLength = 10
            Me.columnsymbol_operacji.AllowDBNull = false
            Me.columnsymbol_operacji.MaxLength = 20
            Me.columnnazwa_operacji.AllowDBNull = false
            Me.columnnazwa_operacji.MaxLength = 50
            Me.columndziennik.AllowDBNull = false
            Me.columndziennik.MaxLength = 5
            Me.columnrejestr.AllowDBNull = false
            Me.columnrejestr.MaxLength = 5
            Me.columninfiks_yy.AllowDBNull = false
            Me.columninfiks_yy.MaxLength = 10
            Me.columnsymbol_wzorca_ksiegowania.AllowDBNull = false
            Me.columnsymbol_wzorca_ksiegowania.MaxLength = 20
            Me.columnnazwa_wzorca_ksiegowania.AllowDBNull = false
            Me.columnnazwa_wzorca_ksiegowania.MaxLength = 50
            Me.columnkierunek.AllowDBNull = false
            Me.columnkierunek.MaxLength = 1
            Me.columnstrona.AllowDBNull = false
            Me.columnkonto.MaxLength = 25
            Me.columnsymbol_elementu_kwota.AllowDBNull = false
            Me.columnsymbol_elementu_kwota.MaxLength = 20
            Me.columnnazwa_elementu_kwota.AllowDBNull = false
            Me.columnnazwa_elementu_kwota.MaxLength = 50
            Me.columnsymbol_elementu_tresc.AllowDBNull = false
            Me.columnsymbol_elementu_tresc.MaxLength = 20
            Me.columnnazwa_elementu_tresc.AllowDBNull = false
            Me.columnnazwa_elementu_tresc.MaxLength = 50
            Me.columnsymbol_elementu_uwagi.AllowDBNull = false
            Me.columnsymbol_elementu_uwagi.MaxLength = 20
            Me.columnnazwa_elementu_uwagi.AllowDBNull = false
            Me.columnnazwa_elementu_uwagi.MaxLength = 50
            Me.columnkonto_istnieje.ReadOnly = true
            Me.columnsymbol_elementu_warunek.AllowDBNull = false
            Me.columnsymbol_elementu_warunek.MaxLength = 20
            Me.columnnazwa_elementu_warunek.AllowDBNull = false
            Me.columnnazwa_elementu_warunek.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_dekretowanie_wzorce_ksiegowania_dekretyRow() As fk_dekretowanie_wzorce_ksiegowania_dekretyRow
            Return CType(Me.NewRow,fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_dekretowanie_wzorce_ksiegowania_dekretyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fk_dekretowanie_wzorce_ksiegowania_dekretyRowChanged(Me, New fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEvent(CType(e.Row,fk_dekretowanie_wzorce_ksiegowania_dekretyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fk_dekretowanie_wzorce_ksiegowania_dekretyRowChanging(Me, New fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEvent(CType(e.Row,fk_dekretowanie_wzorce_ksiegowania_dekretyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fk_dekretowanie_wzorce_ksiegowania_dekretyRowDeleted(Me, New fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEvent(CType(e.Row,fk_dekretowanie_wzorce_ksiegowania_dekretyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fk_dekretowanie_wzorce_ksiegowania_dekretyRowDeleting(Me, New fk_dekretowanie_wzorce_ksiegowania_dekretyRowChangeEvent(CType(e.Row,fk_dekretowanie_wzorce_ksiegowania_dekretyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_dekretowanie_wzorce_ksiegowania_dekretyRow(ByVal row As fk_dekretowanie_wzorce_ksiegowania_dekretyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
