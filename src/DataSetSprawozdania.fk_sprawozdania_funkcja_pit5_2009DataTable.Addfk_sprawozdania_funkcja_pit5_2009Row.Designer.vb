Option Strict Off
Option Explicit On



Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5_2009DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_pit5_2009Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_sprawozdania_funkcja_pit5_2009Row(ByVal row As fk_sprawozdania_funkcja_pit5_2009Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_funkcja_pit5_2009Row( _
                    ByVal miesiac As Integer,  _
                    ByVal rok As Integer,  _
                    ByVal nazwisko As String,  _
                    ByVal imie As String,  _
                    ByVal data_urodzenia As String,  _
                    ByVal p19 As Decimal,  _
                    ByVal p20 As Decimal,  _
                    ByVal p23 As Decimal,  _
                    ByVal p24 As Decimal,  _
                    ByVal p31 As Decimal,  _
                    ByVal p32 As Decimal,  _
                    ByVal p34 As Decimal,  _
                    ByVal p35 As Decimal,  _
                    ByVal p36 As String,  _
                    ByVal p37 As Decimal,  _
                    ByVal p38 As String,  _
                    ByVal p39 As Decimal,  _
                    ByVal p40 As Decimal,  _
                    ByVal p41 As Decimal,  _
                    ByVal p43 As Decimal,  _
                    ByVal p46 As Decimal,  _
                    ByVal p47 As Decimal,  _
                    ByVal p48 As Decimal,  _
                    ByVal p49 As String,  _
                    ByVal p50 As Decimal,  _
                    ByVal p52 As Decimal,  _
                    ByVal p55 As String,  _
                    ByVal p56 As String,  _
                    ByVal p57 As Decimal,  _
                    ByVal p58 As Decimal,  _
                    ByVal p59 As Decimal,  _
                    ByVal p61 As Decimal,  _
                    ByVal p63 As Decimal,  _
                    ByVal k1_nip As String,  _
                    ByVal k1_regon As String,  _
                    ByVal k1_nazwa As String,  _
                    ByVal k1_miejsce As String,  _
                    ByVal k1_udzial As String,  _
                    ByVal k1_przychod As Decimal,  _
                    ByVal k1_koszty As Decimal,  _
                    ByVal k2_nip As String,  _
                    ByVal k2_regon As String,  _
                    ByVal k2_nazwa As String,  _
                    ByVal k2_miejsce As String,  _
                    ByVal k2_udzial As String,  _
                    ByVal k2_przychod As Decimal,  _
                    ByVal k2_koszty As Decimal,  _
                    ByVal k3_nip As String,  _
                    ByVal k3_regon As String,  _
                    ByVal k3_nazwa As String,  _
                    ByVal k3_miejsce As String,  _
                    ByVal k3_udzial As String,  _
                    ByVal k3_przychod As Decimal,  _
                    ByVal k3_koszty As Decimal,  _
                    ByVal k4_nip As String,  _
                    ByVal k4_regon As String,  _
                    ByVal k4_nazwa As String,  _
                    ByVal k4_miejsce As String,  _
                    ByVal k4_udzial As String,  _
                    ByVal k4_przychod As Decimal,  _
                    ByVal k4_koszty As Decimal,  _
                    ByVal l1_rodzaj As String,  _
                    ByVal l1_nip As String,  _
                    ByVal l1_regon As String,  _
                    ByVal l1_nazwa As String,  _
                    ByVal l1_miejsce As String,  _
                    ByVal l1_zezwolenie As String,  _
                    ByVal l1_data1 As String,  _
                    ByVal l1_data2 As String,  _
                    ByVal l1_udzial As String,  _
                    ByVal l1_przychod As Decimal,  _
                    ByVal l1_koszty As Decimal,  _
                    ByVal l1_zwolniony As Decimal,  _
                    ByVal l1_zwiekszenie As Decimal,  _
                    ByVal l2_rodzaj As String,  _
                    ByVal l2_nip As String,  _
                    ByVal l2_regon As String,  _
                    ByVal l2_nazwa As String,  _
                    ByVal l2_miejsce As String,  _
                    ByVal l2_zezwolenie As String,  _
                    ByVal l2_data1 As String,  _
                    ByVal l2_data2 As String,  _
                    ByVal l2_udzial As String,  _
                    ByVal l2_przychod As Decimal,  _
                    ByVal l2_koszty As Decimal,  _
                    ByVal l2_zwolniony As Decimal,  _
                    ByVal l2_zwiekszenie As Decimal,  _
                    ByVal m1_zrodlo As String,  _
                    ByVal m1_miejsce As String,  _
                    ByVal m1_udzial As String,  _
                    ByVal m1_przychod As Decimal,  _
                    ByVal m1_koszty As Decimal,  _
                    ByVal m2_zrodlo As String,  _
                    ByVal m2_miejsce As String,  _
                    ByVal m2_udzial As String,  _
                    ByVal m2_przychod As Decimal,  _
                    ByVal m2_koszty As Decimal,  _
                    ByVal pit_5a As String,  _
                    ByVal pit_5x As String,  _
                    ByVal sse_m As String,  _
                    ByVal remanent As String,  _
                    ByVal p21 As Decimal,  _
                    ByVal p22 As Decimal,  _
                    ByVal p25 As Decimal,  _
                    ByVal p26 As Decimal,  _
                    ByVal p27 As Decimal,  _
                    ByVal p28 As Decimal,  _
                    ByVal p29 As Decimal,  _
                    ByVal p30 As Decimal,  _
                    ByVal p33 As Decimal,  _
                    ByVal p42 As Decimal,  _
                    ByVal p44 As Decimal,  _
                    ByVal p45 As Decimal,  _
                    ByVal p51 As Decimal,  _
                    ByVal p53 As Decimal,  _
                    ByVal p54 As Decimal,  _
                    ByVal p60 As Decimal,  _
                    ByVal p62 As Decimal,  _
                    ByVal k1_dochod As Decimal,  _
                    ByVal k2_dochod As Decimal,  _
                    ByVal k3_dochod As Decimal,  _
                    ByVal k4_dochod As Decimal,  _
                    ByVal k1_strata As Decimal,  _
                    ByVal k2_strata As Decimal,  _
                    ByVal k3_strata As Decimal,  _
                    ByVal k4_strata As Decimal,  _
                    ByVal l1_dochod As Decimal,  _
                    ByVal l2_dochod As Decimal,  _
                    ByVal l1_strata As Decimal,  _
                    ByVal l2_strata As Decimal,  _
                    ByVal m1_dochod As Decimal,  _
                    ByVal m2_dochod As Decimal,  _
                    ByVal m1_strata As Decimal,  _
                    ByVal m2_strata As Decimal,  _
                    ByVal stawka1 As Decimal,  _
                    ByVal stawka2 As Decimal,  _
                    ByVal ulga As Decimal,  _
                    ByVal prog As Decimal) As fk_sprawozdania_funkcja_pit5_2009Row
            Dim rowfk_sprawozdania_funkcja_pit5_2009Row As fk_sprawozdania_funkcja_pit5_2009Row = CType(Me.NewRow,fk_sprawozdania_funkcja_pit5_2009Row)
            Dim columnValuesArray() As Object = New Object() {miesiac, rok, nazwisko, imie, data_urodzenia, p19, p20, p23, p24, p31, p32, p34, p35, p36, p37, p38, p39, p40, p41, p43, p46, p47, p48, p49, p50, p52, p55, p56, p57, p58, p59, p61, p63, k1_nip, k1_regon, k1_nazwa, k1_miejsce, k1_udzial, k1_przychod, k1_koszty, k2_nip, k2_regon, k2_nazwa, k2_miejsce, k2_udzial, k2_przychod, k2_koszty, k3_nip, k3_regon, k3_nazwa, k3_miejsce, k3_udzial, k3_przychod, k3_koszty, k4_nip, k4_regon, k4_nazwa, k4_miejsce, k4_udzial, k4_przychod, k4_koszty, l1_rodzaj, l1_nip, l1_regon, l1_nazwa, l1_miejsce, l1_zezwolenie, l1_data1, l1_data2, l1_udzial, l1_przychod, l1_koszty, l1_zwolniony, l1_zwiekszenie, l2_rodzaj, l2_nip, l2_regon, l2_nazwa, l2_miejsce, l2_zezwolenie, l2_data1, l2_data2, l2_udzial, l2_przychod, l2_koszty, l2_zwolniony, l2_zwiekszenie, m1_zrodlo, m1_miejsce, m1_udzial, m1_przychod, m1_koszty, m2_zrodlo, m2_miejsce, m2_udzial, m2_przychod, m2_koszty, pit_5a, pit_5x, sse_m, remanent, p21, p22, p25, p26, p27, p28, p29, p30, p33, p42, p44, p45, p51, p53, p54, p60, p62, k1_dochod, k2_dochod, k3_dochod, k4_dochod, k1_strata, k2_strata, k3_strata, k4_strata, l1_dochod, l2_dochod, l1_strata, l2_strata, m1_dochod, m2_dochod, m1_strata, m2_strata, stawka1, stawka2, ulga, prog}
            rowfk_sprawozdania_funkcja_pit5_2009Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_funkcja_pit5_2009Row)
            Return rowfk_sprawozdania_funkcja_pit5_2009Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_funkcja_pit5_2009DataTable = CType(MyBase.Clone,fk_sprawozdania_funkcja_pit5_2009DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_funkcja_pit5_2009DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmiesiac = MyBase.Columns("miesiac")
            Me.columnrok = MyBase.Columns("rok")
            Me.columnnazwisko = MyBase.Columns("nazwisko")
            Me.columnimie = MyBase.Columns("imie")
            Me.columndata_urodzenia = MyBase.Columns("data_urodzenia")
            Me.columnp19 = MyBase.Columns("p19")
            Me.columnp20 = MyBase.Columns("p20")
            Me.columnp23 = MyBase.Columns("p23")
            Me.columnp24 = MyBase.Columns("p24")
            Me.columnp31 = MyBase.Columns("p31")
            Me.columnp32 = MyBase.Columns("p32")
            Me.columnp34 = MyBase.Columns("p34")
            Me.columnp35 = MyBase.Columns("p35")
            Me.columnp36 = MyBase.Columns("p36")
            Me.columnp37 = MyBase.Columns("p37")
            Me.columnp38 = MyBase.Columns("p38")
            Me.columnp39 = MyBase.Columns("p39")
            Me.columnp40 = MyBase.Columns("p40")
            Me.columnp41 = MyBase.Columns("p41")
            Me.columnp43 = MyBase.Columns("p43")
            Me.columnp46 = MyBase.Columns("p46")
            Me.columnp47 = MyBase.Columns("p47")
            Me.columnp48 = MyBase.Columns("p48")
            Me.columnp49 = MyBase.Columns("p49")
            Me.columnp50 = MyBase.Columns("p50")
            Me.columnp52 = MyBase.Columns("p52")
            Me.columnp55 = MyBase.Columns("p55")
            Me.columnp56 = MyBase.Columns("p56")
            Me.columnp57 = MyBase.Columns("p57")
            Me.columnp58 = MyBase.Columns("p58")
            Me.columnp59 = MyBase.Columns("p59")
            Me.columnp61 = MyBase.Columns("p61")
            Me.columnp63 = MyBase.Columns("p63")
            Me.columnk1_nip = MyBase.Columns("k1_nip")
            Me.columnk1_regon = MyBase.Columns("k1_regon")
            Me.columnk1_nazwa = MyBase.Columns("k1_nazwa")
            Me.columnk1_miejsce = MyBase.Columns("k1_miejsce")
            Me.columnk1_udzial = MyBase.Columns("k1_udzial")
            Me.columnk1_przychod = MyBase.Columns("k1_przychod")
            Me.columnk1_koszty = MyBase.Columns("k1_koszty")
            Me.columnk2_nip = MyBase.Columns("k2_nip")
            Me.columnk2_regon = MyBase.Columns("k2_regon")
            Me.columnk2_nazwa = MyBase.Columns("k2_nazwa")
            Me.columnk2_miejsce = MyBase.Columns("k2_miejsce")
            Me.columnk2_udzial = MyBase.Columns("k2_udzial")
            Me.columnk2_przychod = MyBase.Columns("k2_przychod")
            Me.columnk2_koszty = MyBase.Columns("k2_koszty")
            Me.columnk3_nip = MyBase.Columns("k3_nip")
            Me.columnk3_regon = MyBase.Columns("k3_regon")
            Me.columnk3_nazwa = MyBase.Columns("k3_nazwa")
            Me.columnk3_miejsce = MyBase.Columns("k3_miejsce")
            Me.columnk3_udzial = MyBase.Columns("k3_udzial")
            Me.columnk3_przychod = MyBase.Columns("k3_przychod")
            Me.columnk3_koszty = MyBase.Columns("k3_koszty")
            Me.columnk4_nip = MyBase.Columns("k4_nip")
            Me.columnk4_regon = MyBase.Columns("k4_regon")
            Me.columnk4_nazwa = MyBase.Columns("k4_nazwa")
            Me.columnk4_miejsce = MyBase.Columns("k4_miejsce")
            Me.columnk4_udzial = MyBase.Columns("k4_udzial")
            Me.columnk4_przychod = MyBase.Columns("k4_przychod")
            Me.columnk4_koszty = MyBase.Columns("k4_koszty")
            Me.columnl1_rodzaj = MyBase.Columns("l1_rodzaj")
            Me.columnl1_nip = MyBase.Columns("l1_nip")
            Me.columnl1_regon = MyBase.Columns("l1_regon")
            Me.columnl1_nazwa = MyBase.Columns("l1_nazwa")
            Me.columnl1_miejsce = MyBase.Columns("l1_miejsce")
            Me.columnl1_zezwolenie = MyBase.Columns("l1_zezwolenie")
            Me.columnl1_data1 = MyBase.Columns("l1_data1")
            Me.columnl1_data2 = MyBase.Columns("l1_data2")
            Me.columnl1_udzial = MyBase.Columns("l1_udzial")
            Me.columnl1_przychod = MyBase.Columns("l1_przychod")
            Me.columnl1_koszty = MyBase.Columns("l1_koszty")
            Me.columnl1_zwolniony = MyBase.Columns("l1_zwolniony")
            Me.columnl1_zwiekszenie = MyBase.Columns("l1_zwiekszenie")
            Me.columnl2_rodzaj = MyBase.Columns("l2_rodzaj")
            Me.columnl2_nip = MyBase.Columns("l2_nip")
            Me.columnl2_regon = MyBase.Columns("l2_regon")
            Me.columnl2_nazwa = MyBase.Columns("l2_nazwa")
            Me.columnl2_miejsce = MyBase.Columns("l2_miejsce")
            Me.columnl2_zezwolenie = MyBase.Columns("l2_zezwolenie")
            Me.columnl2_data1 = MyBase.Columns("l2_data1")
            Me.columnl2_data2 = MyBase.Columns("l2_data2")
            Me.columnl2_udzial = MyBase.Columns("l2_udzial")
            Me.columnl2_przychod = MyBase.Columns("l2_przychod")
            Me.columnl2_koszty = MyBase.Columns("l2_koszty")
            Me.columnl2_zwolniony = MyBase.Columns("l2_zwolniony")
            Me.columnl2_zwiekszenie = MyBase.Columns("l2_zwiekszenie")
            Me.columnm1_zrodlo = MyBase.Columns("m1_zrodlo")
            Me.columnm1_miejsce = MyBase.Columns("m1_miejsce")
            Me.columnm1_udzial = MyBase.Columns("m1_udzial")
            Me.columnm1_przychod = MyBase.Columns("m1_przychod")
            Me.columnm1_koszty = MyBase.Columns("m1_koszty")
            Me.columnm2_zrodlo = MyBase.Columns("m2_zrodlo")
            Me.columnm2_miejsce = MyBase.Columns("m2_miejsce")
            Me.columnm2_udzial = MyBase.Columns("m2_udzial")
            Me.columnm2_przychod = MyBase.Columns("m2_przychod")
            Me.columnm2_koszty = MyBase.Columns("m2_koszty")
            Me.columnpit_5a = MyBase.Columns("pit_5a")
            Me.columnpit_5x = MyBase.Columns("pit_5x")
            Me.columnsse_m = MyBase.Columns("sse_m")
            Me.columnremanent = MyBase.Columns("remanent")
            Me.columnp21 = MyBase.Columns("p21")
            Me.columnp22 = MyBase.Columns("p22")
            Me.columnp25 = MyBase.Columns("p25")
            Me.columnp26 = MyBase.Columns("p26")
            Me.columnp27 = MyBase.Columns("p27")
            Me.columnp28 = MyBase.Columns("p28")
            Me.columnp29 = MyBase.Columns("p29")
            Me.columnp30 = MyBase.Columns("p30")
            Me.columnp33 = MyBase.Columns("p33")
            Me.columnp42 = MyBase.Columns("p42")
            Me.columnp44 = MyBase.Columns("p44")
            Me.columnp45 = MyBase.Columns("p45")
            Me.columnp51 = MyBase.Columns("p51")
            Me.columnp53 = MyBase.Columns("p53")
            Me.columnp54 = MyBase.Columns("p54")
            Me.columnp60 = MyBase.Columns("p60")
            Me.columnp62 = MyBase.Columns("p62")
            Me.columnk1_dochod = MyBase.Columns("k1_dochod")
            Me.columnk2_dochod = MyBase.Columns("k2_dochod")
            Me.columnk3_dochod = MyBase.Columns("k3_dochod")
            Me.columnk4_dochod = MyBase.Columns("k4_dochod")
            Me.columnk1_strata = MyBase.Columns("k1_strata")
            Me.columnk2_strata = MyBase.Columns("k2_strata")
            Me.columnk3_strata = MyBase.Columns("k3_strata")
            Me.columnk4_strata = MyBase.Columns("k4_strata")
            Me.columnl1_dochod = MyBase.Columns("l1_dochod")
            Me.columnl2_dochod = MyBase.Columns("l2_dochod")
            Me.columnl1_strata = MyBase.Columns("l1_strata")
            Me.columnl2_strata = MyBase.Columns("l2_strata")
            Me.columnm1_dochod = MyBase.Columns("m1_dochod")
            Me.columnm2_dochod = MyBase.Columns("m2_dochod")
            Me.columnm1_strata = MyBase.Columns("m1_strata")
            Me.columnm2_strata = MyBase.Columns("m2_strata")
            Me.columnstawka1 = MyBase.Columns("stawka1")
            Me.columnstawka2 = MyBase.Columns("stawka2")
            Me.columnulga = MyBase.Columns("ulga")
            Me.columnprog = MyBase.Columns("prog")
        End Sub
        
    End Class
    
End Class
