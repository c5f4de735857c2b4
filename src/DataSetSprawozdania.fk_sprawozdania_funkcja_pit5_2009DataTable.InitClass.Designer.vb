Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5_2009DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_pit5_2009Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmiesiac = New Global.System.Data.DataColumn("miesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiesiac)
            Me.columnrok = New Global.System.Data.DataColumn("rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrok)
            Me.columnnazwisko = New Global.System.Data.DataColumn("nazwisko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwisko)
            Me.columnimie = New Global.System.Data.DataColumn("imie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimie)
            Me.columndata_urodzenia = New Global.System.Data.DataColumn("data_urodzenia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_urodzenia)
            Me.columnp19 = New Global.System.Data.DataColumn("p19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp19)
            Me.columnp20 = New Global.System.Data.DataColumn("p20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp20)
            Me.columnp23 = New Global.System.Data.DataColumn("p23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp23)
            Me.columnp24 = New Global.System.Data.DataColumn("p24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp24)
            Me.columnp31 = New Global.System.Data.DataColumn("p31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp31)
            Me.columnp32 = New Global.System.Data.DataColumn("p32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp32)
            Me.columnp34 = New Global.System.Data.DataColumn("p34", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp34)
            Me.columnp35 = New Global.System.Data.DataColumn("p35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp35)
            Me.columnp36 = New Global.System.Data.DataColumn("p36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp36)
            Me.columnp37 = New Global.System.Data.DataColumn("p37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp37)
            Me.columnp38 = New Global.System.Data.DataColumn("p38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp38)
            Me.columnp39 = New Global.System.Data.DataColumn("p39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp39)
            Me.columnp40 = New Global.System.Data.DataColumn("p40", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp40)
            Me.columnp41 = New Global.System.Data.DataColumn("p41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp41)
            Me.columnp43 = New Global.System.Data.DataColumn("p43", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp43)
            Me.columnp46 = New Global.System.Data.DataColumn("p46", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp46)
            Me.columnp47 = New Global.System.Data.DataColumn("p47", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp47)
            Me.columnp48 = New Global.System.Data.DataColumn("p48", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp48)
            Me.columnp49 = New Global.System.Data.DataColumn("p49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp49)
            Me.columnp50 = New Global.System.Data.DataColumn("p50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp50)
            Me.columnp52 = New Global.System.Data.DataColumn("p52", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp52)
            Me.columnp55 = New Global.System.Data.DataColumn("p55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp55)
            Me.columnp56 = New Global.System.Data.DataColumn("p56", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp56)
            Me.columnp57 = New Global.System.Data.DataColumn("p57", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp57)
            Me.columnp58 = New Global.System.Data.DataColumn("p58", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp58)
            Me.columnp59 = New Global.System.Data.DataColumn("p59", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp59)
            Me.columnp61 = New Global.System.Data.DataColumn("p61", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp61)
            Me.columnp63 = New Global.System.Data.DataColumn("p63", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp63)
            Me.columnk1_nip = New Global.System.Data.DataColumn("k1_nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_nip)
            Me.columnk1_regon = New Global.System.Data.DataColumn("k1_regon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_regon)
            Me.columnk1_nazwa = New Global.System.Data.DataColumn("k1_nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_nazwa)
            Me.columnk1_miejsce = New Global.System.Data.DataColumn("k1_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_miejsce)
            Me.columnk1_udzial = New Global.System.Data.DataColumn("k1_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_udzial)
            Me.columnk1_przychod = New Global.System.Data.DataColumn("k1_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_przychod)
            Me.columnk1_koszty = New Global.System.Data.DataColumn("k1_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_koszty)
            Me.columnk2_nip = New Global.System.Data.DataColumn("k2_nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_nip)
            Me.columnk2_regon = New Global.System.Data.DataColumn("k2_regon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_regon)
            Me.columnk2_nazwa = New Global.System.Data.DataColumn("k2_nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_nazwa)
            Me.columnk2_miejsce = New Global.System.Data.DataColumn("k2_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_miejsce)
            Me.columnk2_udzial = New Global.System.Data.DataColumn("k2_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_udzial)
            Me.columnk2_przychod = New Global.System.Data.DataColumn("k2_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_przychod)
            Me.columnk2_koszty = New Global.System.Data.DataColumn("k2_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_koszty)
            Me.columnk3_nip = New Global.System.Data.DataColumn("k3_nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_nip)
            Me.columnk3_regon = New Global.System.Data.DataColumn("k3_regon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_regon)
            Me.columnk3_nazwa = New Global.System.Data.DataColumn("k3_nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_nazwa)
            Me.columnk3_miejsce = New Global.System.Data.DataColumn("k3_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_miejsce)
            Me.columnk3_udzial = New Global.System.Data.DataColumn("k3_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_udzial)
            Me.columnk3_przychod = New Global.System.Data.DataColumn("k3_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_przychod)
            Me.columnk3_koszty = New Global.System.Data.DataColumn("k3_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_koszty)
            Me.columnk4_nip = New Global.System.Data.DataColumn("k4_nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_nip)
            Me.columnk4_regon = New Global.System.Data.DataColumn("k4_regon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_regon)
            Me.columnk4_nazwa = New Global.System.Data.DataColumn("k4_nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_nazwa)
            Me.columnk4_miejsce = New Global.System.Data.DataColumn("k4_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_miejsce)
            Me.columnk4_udzial = New Global.System.Data.DataColumn("k4_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_udzial)
            Me.columnk4_przychod = New Global.System.Data.DataColumn("k4_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_przychod)
            Me.columnk4_koszty = New Global.System.Data.DataColumn("k4_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_koszty)
            Me.columnl1_rodzaj = New Global.System.Data.DataColumn("l1_rodzaj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_rodzaj)
            Me.columnl1_nip = New Global.System.Data.DataColumn("l1_nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_nip)
            Me.columnl1_regon = New Global.System.Data.DataColumn("l1_regon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_regon)
            Me.columnl1_nazwa = New Global.System.Data.DataColumn("l1_nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_nazwa)
            Me.columnl1_miejsce = New Global.System.Data.DataColumn("l1_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_miejsce)
            Me.columnl1_zezwolenie = New Global.System.Data.DataColumn("l1_zezwolenie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_zezwolenie)
            Me.columnl1_data1 = New Global.System.Data.DataColumn("l1_data1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_data1)
            Me.columnl1_data2 = New Global.System.Data.DataColumn("l1_data2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_data2)
            Me.columnl1_udzial = New Global.System.Data.DataColumn("l1_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_udzial)
            Me.columnl1_przychod = New Global.System.Data.DataColumn("l1_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_przychod)
            Me.columnl1_koszty = New Global.System.Data.DataColumn("l1_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_koszty)
            Me.columnl1_zwolniony = New Global.System.Data.DataColumn("l1_zwolniony", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_zwolniony)
            Me.columnl1_zwiekszenie = New Global.System.Data.DataColumn("l1_zwiekszenie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_zwiekszenie)
            Me.columnl2_rodzaj = New Global.System.Data.DataColumn("l2_rodzaj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_rodzaj)
            Me.columnl2_nip = New Global.System.Data.DataColumn("l2_nip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_nip)
            Me.columnl2_regon = New Global.System.Data.DataColumn("l2_regon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_regon)
            Me.columnl2_nazwa = New Global.System.Data.DataColumn("l2_nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_nazwa)
            Me.columnl2_miejsce = New Global.System.Data.DataColumn("l2_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_miejsce)
            Me.columnl2_zezwolenie = New Global.System.Data.DataColumn("l2_zezwolenie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_zezwolenie)
            Me.columnl2_data1 = New Global.System.Data.DataColumn("l2_data1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_data1)
            Me.columnl2_data2 = New Global.System.Data.DataColumn("l2_data2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_data2)
            Me.columnl2_udzial = New Global.System.Data.DataColumn("l2_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_udzial)
            Me.columnl2_przychod = New Global.System.Data.DataColumn("l2_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_przychod)
            Me.columnl2_koszty = New Global.System.Data.DataColumn("l2_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_koszty)
            Me.columnl2_zwolniony = New Global.System.Data.DataColumn("l2_zwolniony", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_zwolniony)
            Me.columnl2_zwiekszenie = New Global.System.Data.DataColumn("l2_zwiekszenie", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_zwiekszenie)
            Me.columnm1_zrodlo = New Global.System.Data.DataColumn("m1_zrodlo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1_zrodlo)
            Me.columnm1_miejsce = New Global.System.Data.DataColumn("m1_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1_miejsce)
            Me.columnm1_udzial = New Global.System.Data.DataColumn("m1_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1_udzial)
            Me.columnm1_przychod = New Global.System.Data.DataColumn("m1_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1_przychod)
            Me.columnm1_koszty = New Global.System.Data.DataColumn("m1_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1_koszty)
            Me.columnm2_zrodlo = New Global.System.Data.DataColumn("m2_zrodlo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2_zrodlo)
            Me.columnm2_miejsce = New Global.System.Data.DataColumn("m2_miejsce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2_miejsce)
            Me.columnm2_udzial = New Global.System.Data.DataColumn("m2_udzial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2_udzial)
            Me.columnm2_przychod = New Global.System.Data.DataColumn("m2_przychod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2_przychod)
            Me.columnm2_koszty = New Global.System.Data.DataColumn("m2_koszty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2_koszty)
            Me.columnpit_5a = New Global.System.Data.DataColumn("pit_5a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpit_5a)
            Me.columnpit_5x = New Global.System.Data.DataColumn("pit_5x", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpit_5x)
            Me.columnsse_m = New Global.System.Data.DataColumn("sse_m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsse_m)
            Me.columnremanent = New Global.System.Data.DataColumn("remanent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremanent)
            Me.columnp21 = New Global.System.Data.DataColumn("p21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp21)
            Me.columnp22 = New Global.System.Data.DataColumn("p22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp22)
            Me.columnp25 = New Global.System.Data.DataColumn("p25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp25)
            Me.columnp26 = New Global.System.Data.DataColumn("p26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp26)
            Me.columnp27 = New Global.System.Data.DataColumn("p27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp27)
            Me.columnp28 = New Global.System.Data.DataColumn("p28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp28)
            Me.columnp29 = New Global.System.Data.DataColumn("p29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp29)
            Me.columnp30 = New Global.System.Data.DataColumn("p30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp30)
            Me.columnp33 = New Global.System.Data.DataColumn("p33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp33)
            Me.columnp42 = New Global.System.Data.DataColumn("p42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp42)
            Me.columnp44 = New Global.System.Data.DataColumn("p44", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp44)
            Me.columnp45 = New Global.System.Data.DataColumn("p45", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp45)
            Me.columnp51 = New Global.System.Data.DataColumn("p51", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp51)
            Me.columnp53 = New Global.System.Data.DataColumn("p53", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp53)
            Me.columnp54 = New Global.System.Data.DataColumn("p54", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp54)
            Me.columnp60 = New Global.System.Data.DataColumn("p60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp60)
            Me.columnp62 = New Global.System.Data.DataColumn("p62", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp62)
            Me.columnk1_dochod = New Global.System.Data.DataColumn("k1_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_dochod)
            Me.columnk2_dochod = New Global.System.Data.DataColumn("k2_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_dochod)
            Me.columnk3_dochod = New Global.System.Data.DataColumn("k3_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_dochod)
            Me.columnk4_dochod = New Global.System.Data.DataColumn("k4_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_dochod)
            Me.columnk1_strata = New Global.System.Data.DataColumn("k1_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1_strata)
            Me.columnk2_strata = New Global.System.Data.DataColumn("k2_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2_strata)
            Me.columnk3_strata = New Global.System.Data.DataColumn("k3_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3_strata)
            Me.columnk4_strata = New Global.System.Data.DataColumn("k4_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk4_strata)
            Me.columnl1_dochod = New Global.System.Data.DataColumn("l1_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_dochod)
            Me.columnl2_dochod = New Global.System.Data.DataColumn("l2_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_dochod)
            Me.columnl1_strata = New Global.System.Data.DataColumn("l1_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl1_strata)
            Me.columnl2_strata = New Global.System.Data.DataColumn("l2_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl2_strata)
            Me.columnm1_dochod = New Global.System.Data.DataColumn("m1_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1_dochod)
            Me.columnm2_dochod = New Global.System.Data.DataColumn("m2_dochod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2_dochod)
            Me.columnm1_strata = New Global.System.Data.DataColumn("m1_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1_strata)
            Me.columnm2_strata = New Global.System.Data.DataColumn("m2_strata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2_strata)
            Me.columnstawka1 = New Global.System.Data.DataColumn("stawka1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstawka1)
            Me.columnstawka2 = New Global.System.Data.DataColumn("stawka2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstawka2)
            Me.columnulga = New Global.System.Data.DataColumn("ulga", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnulga)
            Me.columnprog = New Global.System.Data.DataColumn("prog", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog)
            Me.columnnazwisko.MaxLength = 255
            Me.columnimie.MaxLength = 255
            Me.columndata_urodzenia.MaxLength = 255
            Me.columnp36.MaxLength = 255
            Me.columnp38.MaxLength = 255
            Me.columnp49.MaxLength = 255
            Me.columnp55.MaxLength = 255
            Me.columnp56.MaxLength = 255
            Me.columnk1_nip.MaxLength = 255
            Me.columnk1_regon.MaxLength = 255
            Me.columnk1_nazwa.MaxLength = 255
            Me.columnk1_miejsce.MaxLength = 255
            Me.columnk1_udzial.MaxLength = 255
            Me.columnk2_nip.MaxLength = 255
            Me.columnk2_regon.MaxLength = 255
            Me.columnk2_nazwa.MaxLength = 255
            Me.columnk2_miejsce.MaxLength = 255
            Me.columnk2_udzial.MaxLength = 255
            Me.columnk3_nip.MaxLength = 255
            Me.columnk3_regon.MaxLength = 255
            Me.columnk3_nazwa.MaxLength = 255
            Me.columnk3_miejsce.MaxLength = 255
            Me.columnk3_udzial.MaxLength = 255
            Me.columnk4_nip.MaxLength = 255
            Me.columnk4_regon.MaxLength = 255
            Me.columnk4_nazwa.MaxLength = 255
            Me.columnk4_miejsce.MaxLength = 255
            Me.columnk4_udzial.MaxLength = 255
            Me.columnl1_rodzaj.MaxLength = 255
            Me.columnl1_nip.MaxLength = 255
            Me.columnl1_regon.MaxLength = 255
            Me.columnl1_nazwa.MaxLength = 255
            Me.columnl1_miejsce.MaxLength = 255
            Me.columnl1_zezwolenie.MaxLength = 255
            Me.columnl1_data1.MaxLength = 255
            Me.columnl1_data2.MaxLength = 255
            Me.columnl1_udzial.MaxLength = 255
            Me.columnl2_rodzaj.MaxLength = 255
            Me.columnl2_nip.MaxLength = 255
            Me.columnl2_regon.MaxLength = 255
            Me.columnl2_nazwa.MaxLength = 255
            Me.columnl2_miejsce.MaxLength = 255
            Me.columnl2_zezwolenie.MaxLength = 255
            Me.columnl2_data1.MaxLength = 255
            Me.columnl2_data2.MaxLength = 255
            Me.columnl2_udzial.MaxLength = 255
            Me.columnm1_zrodlo.MaxLength = 255
            Me.columnm1_miejsce.MaxLength = 255
            Me.columnm1_udzial.MaxLength = 255
            Me.columnm2_zrodlo.MaxLength = 255
            Me.columnm2_miejsce.MaxLength = 255
            Me.columnm2_udzial.MaxLength = 255
            Me.columnpit_5a.MaxLength = 255
            Me.columnpit_5x.MaxLength = 255
            Me.columnsse_m.MaxLength = 255
            Me.columnremanent.MaxLength = 255
            Me.columnp60.ReadOnly = true
            Me.columnp62.ReadOnly = true
            Me.columnk1_dochod.ReadOnly = true
            Me.columnk2_dochod.ReadOnly = true
            Me.columnk3_dochod.ReadOnly = true
            Me.columnk4_dochod.ReadOnly = true
            Me.columnk1_strata.ReadOnly = true
            Me.columnk2_strata.ReadOnly = true
            Me.columnk3_strata.ReadOnly = true
            Me.columnk4_strata.ReadOnly = true
            Me.columnl1_dochod.ReadOnly = true
            Me.columnl2_dochod.ReadOnly = true
            Me.columnl1_strata.ReadOnly = true
            Me.columnl2_strata.ReadOnly = true
            Me.columnm1_dochod.ReadOnly = true
            Me.columnm2_dochod.ReadOnly = true
            Me.columnm1_strata.ReadOnly = true
            Me.columnm2_strata.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_funkcja_pit5_2009Row() As fk_sprawozdania_funkcja_pit5_2009Row
            Return CType(Me.NewRow,fk_sprawozdania_funkcja_pit5_2009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_funkcja_pit5_2009Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_funkcja_pit5_2009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_sprawozdania_funkcja_pit5_2009RowChangedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_pit5_2009RowChanged(Me, New fk_sprawozdania_funkcja_pit5_2009RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_pit5_2009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_sprawozdania_funkcja_pit5_2009RowChangingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_pit5_2009RowChanging(Me, New fk_sprawozdania_funkcja_pit5_2009RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_pit5_2009Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
