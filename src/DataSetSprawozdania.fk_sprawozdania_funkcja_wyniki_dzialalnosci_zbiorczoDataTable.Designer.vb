Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_vat7_2010DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_vat7_2010Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_vat7_2010RowDeleted As fk_sprawozdania_funkcja_vat7_2010RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_sprawozdania_funkcja_vat7_2010Row(ByVal row As fk_sprawozdania_funkcja_vat7_2010Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_funkcja_vat7_2010Row( _
                    ByVal miesiac As Integer,  _
                    ByVal rok As Integer,  _
                    ByVal p20 As Decimal,  _
                    ByVal p21 As Decimal,  _
                    ByVal p22 As Decimal,  _
                    ByVal p23 As Decimal,  _
                    ByVal p24 As Decimal,  _
                    ByVal p25 As Decimal,  _
                    ByVal p26 As Decimal,  _
                    ByVal p27 As Decimal,  _
                    ByVal p28 As Decimal,  _
                    ByVal p29 As Decimal,  _
                    ByVal p30 As Decimal,  _
                    ByVal p31 As Decimal,  _
                    ByVal p32 As Decimal,  _
                    ByVal p33 As Decimal,  _
                    ByVal p34 As Decimal,  _
                    ByVal p35 As Decimal,  _
                    ByVal p36 As Decimal,  _
                    ByVal p37 As Decimal,  _
                    ByVal p38 As Decimal,  _
                    ByVal p39 As Decimal,  _
                    ByVal p40 As Decimal,  _
                    ByVal p41 As Decimal,  _
                    ByVal p42 As Decimal,  _
                    ByVal p43 As Decimal,  _
                    ByVal p44 As Decimal,  _
                    ByVal p47 As Decimal,  _
                    ByVal p48 As Decimal,  _
                    ByVal p49 As Decimal,  _
                    ByVal p50 As Decimal,  _
                    ByVal p51 As Decimal,  _
                    ByVal p52 As Decimal,  _
                    ByVal p53 As Decimal,  _
                    ByVal p54 As Decimal,  _
                    ByVal p56_temp As Decimal,  _
                    ByVal p57_temp As Decimal,  _
                    ByVal p59 As Decimal,  _
                    ByVal cel_zlozenie As String,  _
                    ByVal cel_korekta As String,  _
                    ByVal rodzaj_prawny As String,  _
                    ByVal rodzaj_fizyczny As String,  _
                    ByVal imie_tekst As String,  _
                    ByVal nazwisko_tekst As String,  _
                    ByVal telefon_tekst As String,  _
                    ByVal p45 As Decimal,  _
                    ByVal p46 As Decimal,  _
                    ByVal p55 As Decimal,  _
                    ByVal p56 As Decimal,  _
                    ByVal p57 As Decimal,  _
                    ByVal p58 As Decimal,  _
                    ByVal p60 As Decimal,  _
                    ByVal p61 As Decimal,  _
                    ByVal p62 As Decimal,  _
                    ByVal p63 As Decimal,  _
                    ByVal p64 As Decimal,  _
                    ByVal p65 As Decimal,  _
                    ByVal data_wypełnienia As String) As fk_sprawozdania_funkcja_vat7_2010Row
            Dim rowfk_sprawozdania_funkcja_vat7_2010Row As fk_sprawozdania_funkcja_vat7_2010Row = CType(Me.NewRow,fk_sprawozdania_funkcja_vat7_2010Row)
            Dim columnValuesArray() As Object = New Object() {miesiac, rok, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, p32, p33, p34, p35, p36, p37, p38, p39, p40, p41, p42, p43, p44, p47, p48, p49, p50, p51, p52, p53, p54, p56_temp, p57_temp, p59, cel_zlozenie, cel_korekta, rodzaj_prawny, rodzaj_fizyczny, imie_tekst, nazwisko_tekst, telefon_tekst, p45, p46, p55, p56, p57, p58, p60, p61, p62, p63, p64, p65, data_wypełnienia}
            rowfk_sprawozdania_funkcja_vat7_2010Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_funkcja_vat7_2010Row)
            Return rowfk_sprawozdania_funkcja_vat7_2010Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_funkcja_vat7_2010DataTable = CType(MyBase.Clone,fk_sprawozdania_funkcja_vat7_2010DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_funkcja_vat7_2010DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmiesiac = MyBase.Columns("miesiac")
            Me.columnrok = MyBase.Columns("rok")
            Me.columnp20 = MyBase.Columns("p20")
            Me.columnp21 = MyBase.Columns("p21")
            Me.columnp22 = MyBase.Columns("p22")
            Me.columnp23 = MyBase.Columns("p23")
            Me.columnp24 = MyBase.Columns("p24")
            Me.columnp25 = MyBase.Columns("p25")
            Me.columnp26 = MyBase.Columns("p26")
            Me.columnp27 = MyBase.Columns("p27")
            Me.columnp28 = MyBase.Columns("p28")
            Me.columnp29 = MyBase.Columns("p29")
            Me.columnp30 = MyBase.Columns("p30")
            Me.columnp31 = MyBase.Columns("p31")
            Me.columnp32 = MyBase.Columns("p32")
            Me.columnp33 = MyBase.Columns("p33")
            Me.columnp34 = MyBase.Columns("p34")
            Me.columnp35 = MyBase.Columns("p35")
            Me.columnp36 = MyBase.Columns("p36")
            Me.columnp37 = MyBase.Columns("p37")
            Me.columnp38 = MyBase.Columns("p38")
            Me.columnp39 = MyBase.Columns("p39")
            Me.columnp40 = MyBase.Columns("p40")
            Me.columnp41 = MyBase.Columns("p41")
            Me.columnp42 = MyBase.Columns("p42")
            Me.columnp43 = MyBase.Columns("p43")
            Me.columnp44 = MyBase.Columns("p44")
            Me.columnp47 = MyBase.Columns("p47")
            Me.columnp48 = MyBase.Columns("p48")
            Me.columnp49 = MyBase.Columns("p49")
            Me.columnp50 = MyBase.Columns("p50")
            Me.columnp51 = MyBase.Columns("p51")
            Me.columnp52 = MyBase.Columns("p52")
            Me.columnp53 = MyBase.Columns("p53")
            Me.columnp54 = MyBase.Columns("p54")
            Me.columnp56_temp = MyBase.Columns("p56_temp")
            Me.columnp57_temp = MyBase.Columns("p57_temp")
            Me.columnp59 = MyBase.Columns("p59")
            Me.columncel_zlozenie = MyBase.Columns("cel_zlozenie")
            Me.columncel_korekta = MyBase.Columns("cel_korekta")
            Me.columnrodzaj_prawny = MyBase.Columns("rodzaj_prawny")
            Me.columnrodzaj_fizyczny = MyBase.Columns("rodzaj_fizyczny")
            Me.columnimie_tekst = MyBase.Columns("imie_tekst")
            Me.columnnazwisko_tekst = MyBase.Columns("nazwisko_tekst")
            Me.columntelefon_tekst = MyBase.Columns("telefon_tekst")
            Me.columnp45 = MyBase.Columns("p45")
            Me.columnp46 = MyBase.Columns("p46")
            Me.columnp55 = MyBase.Columns("p55")
            Me.columnp56 = MyBase.Columns("p56")
            Me.columnp57 = MyBase.Columns("p57")
            Me.columnp58 = MyBase.Columns("p58")
            Me.columnp60 = MyBase.Columns("p60")
            Me.columnp61 = MyBase.Columns("p61")
            Me.columnp62 = MyBase.Columns("p62")
            Me.columnp63 = MyBase.Columns("p63")
            Me.columnp64 = MyBase.Columns("p64")
            Me.columnp65 = MyBase.Columns("p65")
            Me.columndata_wypełnienia = MyBase.Columns("data_wypełnienia")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmiesiac = New Global.System.Data.DataColumn("miesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiesiac)
            Me.columnrok = New Global.System.Data.DataColumn("rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrok)
            Me.columnp20 = New Global.System.Data.DataColumn("p20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp20)
            Me.columnp21 = New Global.System.Data.DataColumn("p21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp21)
            Me.columnp22 = New Global.System.Data.DataColumn("p22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp22)
            Me.columnp23 = New Global.System.Data.DataColumn("p23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp23)
            Me.columnp24 = New Global.System.Data.DataColumn("p24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp24)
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
            Me.columnp31 = New Global.System.Data.DataColumn("p31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp31)
            Me.columnp32 = New Global.System.Data.DataColumn("p32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp32)
            Me.columnp33 = New Global.System.Data.DataColumn("p33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp33)
            Me.columnp34 = New Global.System.Data.DataColumn("p34", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp34)
            Me.columnp35 = New Global.System.Data.DataColumn("p35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp35)
            Me.columnp36 = New Global.System.Data.DataColumn("p36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp36)
            Me.columnp37 = New Global.System.Data.DataColumn("p37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp37)
            Me.columnp38 = New Global.System.Data.DataColumn("p38", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp38)
            Me.columnp39 = New Global.System.Data.DataColumn("p39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp39)
            Me.columnp40 = New Global.System.Data.DataColumn("p40", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp40)
            Me.columnp41 = New Global.System.Data.DataColumn("p41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp41)
            Me.columnp42 = New Global.System.Data.DataColumn("p42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp42)
            Me.columnp43 = New Global.System.Data.DataColumn("p43", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp43)
            Me.columnp44 = New Global.System.Data.DataColumn("p44", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp44)
            Me.columnp47 = New Global.System.Data.DataColumn("p47", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp47)
            Me.columnp48 = New Global.System.Data.DataColumn("p48", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp48)
            Me.columnp49 = New Global.System.Data.DataColumn("p49", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp49)
            Me.columnp50 = New Global.System.Data.DataColumn("p50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp50)
            Me.columnp51 = New Global.System.Data.DataColumn("p51", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp51)
            Me.columnp52 = New Global.System.Data.DataColumn("p52", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp52)
            Me.columnp53 = New Global.System.Data.DataColumn("p53", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp53)
            Me.columnp54 = New Global.System.Data.DataColumn("p54", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp54)
            Me.columnp56_temp = New Global.System.Data.DataColumn("p56_temp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp56_temp)
            Me.columnp57_temp = New Global.System.Data.DataColumn("p57_temp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp57_temp)
            Me.columnp59 = New Global.System.Data.DataColumn("p59", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp59)
            Me.columncel_zlozenie = New Global.System.Data.DataColumn("cel_zlozenie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncel_zlozenie)
            Me.columncel_korekta = New Global.System.Data.DataColumn("cel_korekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncel_korekta)
            Me.columnrodzaj_prawny = New Global.System.Data.DataColumn("rodzaj_prawny", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrodzaj_prawny)
            Me.columnrodzaj_fizyczny = New Global.System.Data.DataColumn("rodzaj_fizyczny", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrodzaj_fizyczny)
            Me.columnimie_tekst = New Global.System.Data.DataColumn("imie_tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimie_tekst)
            Me.columnnazwisko_tekst = New Global.System.Data.DataColumn("nazwisko_tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwisko_tekst)
            Me.columntelefon_tekst = New Global.System.Data.DataColumn("telefon_tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefon_tekst)
            Me.columnp45 = New Global.System.Data.DataColumn("p45", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp45)
            Me.columnp46 = New Global.System.Data.DataColumn("p46", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp46)
            Me.columnp55 = New Global.System.Data.DataColumn("p55", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp55)
            Me.columnp56 = New Global.System.Data.DataColumn("p56", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp56)
            Me.columnp57 = New Global.System.Data.DataColumn("p57", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp57)
            Me.columnp58 = New Global.System.Data.DataColumn("p58", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp58)
            Me.columnp60 = New Global.System.Data.DataColumn("p60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp60)
            Me.columnp61 = New Global.System.Data.DataColumn("p61", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp61)
            Me.columnp62 = New Global.System.Data.DataColumn("p62", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp62)
            Me.columnp63 = New Global.System.Data.DataColumn("p63", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp63)
            Me.columnp64 = New Global.System.Data.DataColumn("p64", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp64)
            Me.columnp65 = New Global.System.Data.DataColumn("p65", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp65)
            Me.columndata_wypełnienia = New Global.System.Data.DataColumn("data_wypełnienia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_wypełnienia)
            Me.columncel_zlozenie.MaxLength = 255
            Me.columncel_korekta.MaxLength = 255
            Me.columnrodzaj_prawny.MaxLength = 255
            Me.columnrodzaj_fizyczny.MaxLength = 255
            Me.columnimie_tekst.MaxLength = 255
            Me.columnnazwisko_tekst.MaxLength = 255
            Me.columntelefon_tekst.MaxLength = 255
            Me.columndata_wypełnienia.ReadOnly = true
            Me.columndata_wypełnienia.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_funkcja_vat7_2010Row() As fk_sprawozdania_funkcja_vat7_2010Row
            Return CType(Me.NewRow,fk_sprawozdania_funkcja_vat7_2010Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_funkcja_vat7_2010Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_funkcja_vat7_2010Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_sprawozdania_funkcja_vat7_2010RowChangedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_vat7_2010RowChanged(Me, New fk_sprawozdania_funkcja_vat7_2010RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_vat7_2010Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_sprawozdania_funkcja_vat7_2010RowChangingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_vat7_2010RowChanging(Me, New fk_sprawozdania_funkcja_vat7_2010RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_vat7_2010Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_sprawozdania_funkcja_vat7_2010RowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_vat7_2010RowDeleted(Me, New fk_sprawozdania_funkcja_vat7_2010RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_vat7_2010Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_sprawozdania_funkcja_vat7_2010RowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_vat7_2010RowDeleting(Me, New fk_sprawozdania_funkcja_vat7_2010RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_vat7_2010Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_sprawozdania_funkcja_vat7_2010Row(ByVal row As fk_sprawozdania_funkcja_vat7_2010Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetSprawozdania = New DataSetSprawozdania()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "fk_sprawozdania_funkcja_vat7_2010DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
        
        Private columnid_wiersz As Global.System.Data.DataColumn
        
        Private columnrok As Global.System.Data.DataColumn
        
        Private columnmiesiac As Global.System.Data.DataColumn
        
        Private columnnaglowek0 As Global.System.Data.DataColumn
        
        Private columnnaglowek1 As Global.System.Data.DataColumn
        
        Private columnnaglowek2 As Global.System.Data.DataColumn
        
        Private columnnaglowek3 As Global.System.Data.DataColumn
        
        Private columnnaglowek4 As Global.System.Data.DataColumn
        
        Private columnnaglowek5 As Global.System.Data.DataColumn
        
        Private columnnaglowek6 As Global.System.Data.DataColumn
        
        Private columnkolumna0 As Global.System.Data.DataColumn
        
        Private columnkolumna1 As Global.System.Data.DataColumn
        
        Private columnkolumna2 As Global.System.Data.DataColumn
        
        Private columnkolumna3 As Global.System.Data.DataColumn
        
        Private columnkolumna4 As Global.System.Data.DataColumn
        
        Private columnkolumna5 As Global.System.Data.DataColumn
        
        Private columnkolumna6 As Global.System.Data.DataColumn
        
        Private columnnaglowek7 As Global.System.Data.DataColumn
        
        Private columnkolumna7 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChanging As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChanged As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowDeleting As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowDeleted As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangeEventHandler
        
    End Class
    
End Class
