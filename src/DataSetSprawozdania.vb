Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5l_2009DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_pit5l_2009Row)
        
        ''' <summary>
        ''' Like every typed column property, this returns the field set by InitVars. It returns
        ''' Nothing on an instance whose InitVars has not run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p22Column() As Global.System.Data.DataColumn
            Get
                ' The getter returns the DataColumn object the table owns, not a copy, so setting
                ' AllowDBNull, DefaultValue or a similar property on the result changes that
                ' column for every row in this table.
                Return Me.columnp22
            End Get
        End Property
        
        ''' <summary>
        ''' With Just My Code on, DebuggerNonUserCodeAttribute makes the debugger step over this
        ''' getter and the other members marked the same way, so stepping into a row access does not
        ''' stop in here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p25Column() As Global.System.Data.DataColumn
            Get
                ' The property has no setter, so code that uses it cannot rebind p25 to another
                ' column. The binding changes only when the field itself is assigned, as InitVars
                ' does.
                Return Me.columnp25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p28Column() As Global.System.Data.DataColumn
            Get
                ' Passing this column object to a row's indexer, as row(p28Column), reaches the
                ' value without a lookup by name, and the same object can be passed to row.IsNull.
                Return Me.columnp28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p32Column() As Global.System.Data.DataColumn
            Get
                ' A column object belongs to one table. Using this table's p32Column with a row
                ' from a clone or from another table throws, because the clone has its own column
                ' objects, so take the column from the row's own table.
                Return Me.columnp32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p39Column() As Global.System.Data.DataColumn
            Get
                ' p39 and p41 are among the p values bound late in InitVars. In Add's value array
                ' they sit after remanent and before the dochod columns.
                Return Me.columnp39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k1_dochodColumn() As Global.System.Data.DataColumn
            Get
                ' Each kN_dochod column has a matching kN_strata column, but Add takes all four
                ' dochod values before any strata value, not dochod and strata together for each
                ' block.
                Return Me.columnk1_dochod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k2_dochodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2_dochod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k3_dochodColumn() As Global.System.Data.DataColumn
            Get
                ' For block 3 the values come in two places in Add: its seven k3 values in the
                ' middle of the list, and k3_dochod and k3_strata near the end, third in each of
                ' those groups.
                Return Me.columnk3_dochod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k4_dochodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk4_dochod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k1_strataColumn() As Global.System.Data.DataColumn
            Get
                ' Add stores a number in this column for every row it creates, but rows made with
                ' NewRow or filled from elsewhere may hold DBNull. Check
                ' row.IsNull(k1_strataColumn) first, because converting DBNull to Decimal throws.
                Return Me.columnk1_strata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k2_strataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2_strata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k3_strataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk3_strata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k4_strataColumn() As Global.System.Data.DataColumn
            Get
                ' k4_strata is the last column bound by InitVars and the last value in Add's
                ' array. A new column that Add is to set must come after it in both places, at the
                ' same position.
                Return Me.columnk4_strata
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) only hides Count from property grids and designers, and code can read
        ''' it as usual.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges or RejectChanges
                ' runs, so this can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the Default property, Item lets callers write table(i) and get a typed row directly.
        ''' table.Rows(i) would instead hand back a plain DataRow that still needs the cast done
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_sprawozdania_funkcja_pit5l_2009Row
            Get
                ' An index outside 0 to Count - 1 throws. The cast assumes every row in this table
                ' is the typed row class, and a row of any other class here would fail the cast.
                Return CType(Me.Rows(index),fk_sprawozdania_funkcja_pit5l_2009Row)
            End Get
        End Property
        
        ''' <summary>
        ''' This overload copies no values. Whatever the row holds when passed in, whether defaults,
        ''' DBNull or fields set by the caller, is what gets stored, so it is the way to add a row
        ''' with some numeric fields left null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_sprawozdania_funkcja_pit5l_2009Row(ByVal row As fk_sprawozdania_funkcja_pit5l_2009Row)
            ' This overload adds a row built elsewhere, normally one from NewRow on this table.
            ' Adding a row that already belongs to this or another table throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Each Decimal parameter is a value type, so it cannot carry DBNull, and passing Nothing
        ''' from Visual Basic gives 0. A row built by this overload therefore holds 0, not null, in
        ''' every numeric field the caller leaves at Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_funkcja_pit5l_2009Row( _
                    ByVal miesiac As Integer,  _
                    ByVal rok As Integer,  _
                    ByVal nazwisko As String,  _
                    ByVal imie As String,  _
                    ByVal data_urodzenia As String,  _
                    ByVal numer_decyzji As String,  _
                    ByVal data_decyzji As String,  _
                    ByVal p19 As Decimal,  _
                    ByVal p20 As Decimal,  _
                    ByVal p23 As Decimal,  _
                    ByVal p24 As Decimal,  _
                    ByVal p26 As Decimal,  _
                    ByVal p29 As Decimal,  _
                    ByVal p31 As Decimal,  _
                    ByVal p34 As String,  _
                    ByVal p35 As String,  _
                    ByVal p36 As Decimal,  _
                    ByVal p37 As Decimal,  _
                    ByVal p38 As Decimal,  _
                    ByVal p40 As Decimal,  _
                    ByVal p42 As Decimal,  _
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
                    ByVal remanent As String,  _
                    ByVal p21 As Decimal,  _
                    ByVal p22 As Decimal,  _
                    ByVal p25 As Decimal,  _
                    ByVal p27 As Decimal,  _
                    ByVal p28 As Decimal,  _
                    ByVal p30 As Decimal,  _
                    ByVal p32 As Decimal,  _
                    ByVal p33 As Decimal,  _
                    ByVal p39 As Decimal,  _
                    ByVal p41 As Decimal,  _
                    ByVal k1_dochod As Decimal,  _
                    ByVal k2_dochod As Decimal,  _
                    ByVal k3_dochod As Decimal,  _
                    ByVal k4_dochod As Decimal,  _
                    ByVal k1_strata As Decimal,  _
                    ByVal k2_strata As Decimal,  _
                    ByVal k3_strata As Decimal,  _
                    ByVal k4_strata As Decimal) As fk_sprawozdania_funkcja_pit5l_2009Row
            ' NewRow builds a row with this table's schema and column defaults but does not add
            ' it. Rows.Add below does that.
            Dim rowfk_sprawozdania_funkcja_pit5l_2009Row As fk_sprawozdania_funkcja_pit5l_2009Row = CType(Me.NewRow,fk_sprawozdania_funkcja_pit5l_2009Row)
            ' ItemArray assigns by position, not by name, so this array must list values in the
            ' table's column order. The columns added later (p21 to p41, then k1_dochod to
            ' k4_strata) sit after remanent, not among their neighbours by number. A value moved
            ' to the wrong slot lands silently in another field if its type converts, and throws
            ' if it does not.
            Dim columnValuesArray() As Object = New Object() {miesiac, rok, nazwisko, imie, data_urodzenia, numer_decyzji, data_decyzji, p19, p20, p23, p24, p26, p29, p31, p34, p35, p36, p37, p38, p40, p42, k1_nip, k1_regon, k1_nazwa, k1_miejsce, k1_udzial, k1_przychod, k1_koszty, k2_nip, k2_regon, k2_nazwa, k2_miejsce, k2_udzial, k2_przychod, k2_koszty, k3_nip, k3_regon, k3_nazwa, k3_miejsce, k3_udzial, k3_przychod, k3_koszty, k4_nip, k4_regon, k4_nazwa, k4_miejsce, k4_udzial, k4_przychod, k4_koszty, m1_zrodlo, m1_miejsce, m1_udzial, m1_przychod, m1_koszty, m2_zrodlo, m2_miejsce, m2_udzial, m2_przychod, m2_koszty, pit_5a, pit_5x, remanent, p21, p22, p25, p27, p28, p30, p32, p33, p39, p41, k1_dochod, k2_dochod, k3_dochod, k4_dochod, k1_strata, k2_strata, k3_strata, k4_strata}
            ' The row is still detached here. If a value cannot be converted to its column's type,
            ' the exception is thrown before Rows.Add, and the table is left unchanged.
            rowfk_sprawozdania_funkcja_pit5l_2009Row.ItemArray = columnValuesArray
            ' Adding attaches the row and enforces the table's constraints, so a violation throws
            ' here rather than at the ItemArray assignment. The row is returned only after it is
            ' in the table.
            Me.Rows.Add(rowfk_sprawozdania_funkcja_pit5l_2009Row)
            ' The returned row is attached with RowState Added. Further writes to its fields stay
            ' part of that pending insert until AcceptChanges, and after that they count as
            ' modifications.
            Return rowfk_sprawozdania_funkcja_pit5l_2009Row
        End Function
        
        ''' <summary>
        ''' Because this overrides the base Clone, a caller holding the table as a plain DataTable
        ''' still gets a typed clone with its column fields bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies only the schema, not the rows. It builds the new object through
            ' CreateInstance, which is why the cast to the typed table holds.
            Dim cln As fk_sprawozdania_funkcja_pit5l_2009DataTable = CType(MyBase.Clone,fk_sprawozdania_funkcja_pit5l_2009DataTable)
            ' The clone's column fields start as Nothing. InitVars rebinds them to the clone's own
            ' columns. Without it, the clone's typed column properties would return Nothing, or
            ' this table's columns if they were ever copied.
            cln.InitVars
            ' The declared return type is DataTable, so callers who want the typed members cast
            ' the result back to this class. That cast holds because cln was created as one.
            Return cln
        End Function
        
        ''' <summary>
        ''' Each call returns a new, separate table made by this class's parameterless constructor,
        ''' and it shares no rows with the table it is called on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed table is what lets Clone and Copy produce this subclass instead
            ' of a plain DataTable. The cast in Clone depends on it.
            Return New fk_sprawozdania_funkcja_pit5l_2009DataTable()
        End Function
        
        ''' <summary>
        ''' InitVars is Friend, so only code in this assembly can call it. It only looks columns up
        ''' and never creates them, so it has to run after the columns are in the collection, as
        ''' Clone does on its copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is bound by column name. Columns(name) returns Nothing for a name that is
            ' not present instead of throwing. A renamed or missing column therefore leaves its
            ' field Nothing, and the error only shows up where that field is used.
            Me.columnmiesiac = MyBase.Columns("miesiac")
            ' Calling InitVars again repeats the same lookups. A second run leaves every field on
            ' the same column as long as the collection has not changed, and picks up a replaced
            ' column if it has.
            Me.columnrok = MyBase.Columns("rok")
            Me.columnnazwisko = MyBase.Columns("nazwisko")
            Me.columnimie = MyBase.Columns("imie")
            ' Add takes data_urodzenia and data_decyzji as String, and whatever text the caller
            ' passes is converted to the column's type by the ItemArray assignment.
            Me.columndata_urodzenia = MyBase.Columns("data_urodzenia")
            Me.columnnumer_decyzji = MyBase.Columns("numer_decyzji")
            Me.columndata_decyzji = MyBase.Columns("data_decyzji")
            ' The p fields from here to p42 follow the first run of p parameters in Add, with
            ' gaps. The missing numbers, p21, p22, p25 and the rest, are bound further down.
            Me.columnp19 = MyBase.Columns("p19")
            Me.columnp20 = MyBase.Columns("p20")
            Me.columnp23 = MyBase.Columns("p23")
            Me.columnp24 = MyBase.Columns("p24")
            Me.columnp26 = MyBase.Columns("p26")
            Me.columnp29 = MyBase.Columns("p29")
            Me.columnp31 = MyBase.Columns("p31")
            ' Add takes p34 and p35 as String while the p values around them are Decimal, so these
            ' two columns are set from text.
            Me.columnp34 = MyBase.Columns("p34")
            Me.columnp35 = MyBase.Columns("p35")
            Me.columnp36 = MyBase.Columns("p36")
            Me.columnp37 = MyBase.Columns("p37")
            Me.columnp38 = MyBase.Columns("p38")
            Me.columnp40 = MyBase.Columns("p40")
            Me.columnp42 = MyBase.Columns("p42")
            ' Each of the four k blocks binds the same seven names in one order: nip, regon,
            ' nazwa, miejsce, udzial, przychod, koszty. That is also the order of each block's
            ' seven values in Add.
            Me.columnk1_nip = MyBase.Columns("k1_nip")
            Me.columnk1_regon = MyBase.Columns("k1_regon")
            Me.columnk1_nazwa = MyBase.Columns("k1_nazwa")
            Me.columnk1_miejsce = MyBase.Columns("k1_miejsce")
            ' Add takes udzial as String in every k and m block, not as a number.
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
            ' k4 is the last block of this shape. A further block would need its fields, its
            ' lookups here, its Add parameters and its array slots added together, as nothing
            ' links these but name and position.
            Me.columnk4_nip = MyBase.Columns("k4_nip")
            Me.columnk4_regon = MyBase.Columns("k4_regon")
            Me.columnk4_nazwa = MyBase.Columns("k4_nazwa")
            Me.columnk4_miejsce = MyBase.Columns("k4_miejsce")
            Me.columnk4_udzial = MyBase.Columns("k4_udzial")
            Me.columnk4_przychod = MyBase.Columns("k4_przychod")
            Me.columnk4_koszty = MyBase.Columns("k4_koszty")
            ' The two m blocks bind five names each (zrodlo, miejsce, udzial, przychod, koszty),
            ' without nip, regon or nazwa, and there are no dochod or strata lookups for them.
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
            ' pit_5a, pit_5x and remanent all arrive through Add as String values, and they sit in
            ' the array between the m2 block and p21.
            Me.columnpit_5a = MyBase.Columns("pit_5a")
            Me.columnpit_5x = MyBase.Columns("pit_5x")
            Me.columnremanent = MyBase.Columns("remanent")
            ' The order of these lookups has no effect on the result, since each one is by name.
            ' It differs from the numeric order of the p fields and instead matches the tail of
            ' Add's array.
            Me.columnp21 = MyBase.Columns("p21")
            Me.columnp22 = MyBase.Columns("p22")
            Me.columnp25 = MyBase.Columns("p25")
            Me.columnp27 = MyBase.Columns("p27")
            Me.columnp28 = MyBase.Columns("p28")
            Me.columnp30 = MyBase.Columns("p30")
            Me.columnp32 = MyBase.Columns("p32")
            Me.columnp33 = MyBase.Columns("p33")
            Me.columnp39 = MyBase.Columns("p39")
            Me.columnp41 = MyBase.Columns("p41")
            ' The four dochod lookups come as one group, one for each k block, ahead of the four
            ' strata lookups.
            Me.columnk1_dochod = MyBase.Columns("k1_dochod")
            Me.columnk2_dochod = MyBase.Columns("k2_dochod")
            Me.columnk3_dochod = MyBase.Columns("k3_dochod")
            Me.columnk4_dochod = MyBase.Columns("k4_dochod")
            ' The strata columns for k1 to k4 follow the dochod group in the same block order.
            Me.columnk1_strata = MyBase.Columns("k1_strata")
            Me.columnk2_strata = MyBase.Columns("k2_strata")
            Me.columnk3_strata = MyBase.Columns("k3_strata")
            ' Nothing here checks the results, so after a schema change it is worth confirming
            ' that no field is still Nothing once InitVars returns.
            Me.columnk4_strata = MyBase.Columns("k4_strata")
        End Sub
        
    End Class
    
End Class
