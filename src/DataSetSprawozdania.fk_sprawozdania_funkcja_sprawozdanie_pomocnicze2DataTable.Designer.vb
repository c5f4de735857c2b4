Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_pit5l_2009DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_pit5l_2009Row)
        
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
            Me.columnnumer_decyzji = New Global.System.Data.DataColumn("numer_decyzji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumer_decyzji)
            Me.columndata_decyzji = New Global.System.Data.DataColumn("data_decyzji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_decyzji)
            Me.columnp19 = New Global.System.Data.DataColumn("p19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp19)
            Me.columnp20 = New Global.System.Data.DataColumn("p20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp20)
            Me.columnp23 = New Global.System.Data.DataColumn("p23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp23)
            Me.columnp24 = New Global.System.Data.DataColumn("p24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp24)
            Me.columnp26 = New Global.System.Data.DataColumn("p26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp26)
            Me.columnp29 = New Global.System.Data.DataColumn("p29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp29)
            Me.columnp31 = New Global.System.Data.DataColumn("p31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp31)
            Me.columnp34 = New Global.System.Data.DataColumn("p34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp34)
            Me.columnp35 = New Global.System.Data.DataColumn("p35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp35)
            Me.columnp36 = New Global.System.Data.DataColumn("p36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp36)
            Me.columnp37 = New Global.System.Data.DataColumn("p37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp37)
            Me.columnp38 = New Global.System.Data.DataColumn("p38", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp38)
            Me.columnp40 = New Global.System.Data.DataColumn("p40", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp40)
            Me.columnp42 = New Global.System.Data.DataColumn("p42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp42)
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
            Me.columnremanent = New Global.System.Data.DataColumn("remanent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremanent)
            Me.columnp21 = New Global.System.Data.DataColumn("p21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp21)
            Me.columnp22 = New Global.System.Data.DataColumn("p22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp22)
            Me.columnp25 = New Global.System.Data.DataColumn("p25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp25)
            Me.columnp27 = New Global.System.Data.DataColumn("p27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp27)
            Me.columnp28 = New Global.System.Data.DataColumn("p28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp28)
            Me.columnp30 = New Global.System.Data.DataColumn("p30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp30)
            Me.columnp32 = New Global.System.Data.DataColumn("p32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp32)
            Me.columnp33 = New Global.System.Data.DataColumn("p33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp33)
            Me.columnp39 = New Global.System.Data.DataColumn("p39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp39)
            Me.columnp41 = New Global.System.Data.DataColumn("p41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp41)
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
            Me.columnnazwisko.MaxLength = 255
            Me.columnimie.MaxLength = 255
            Me.columndata_urodzenia.MaxLength = 255
            Me.columnnumer_decyzji.MaxLength = 255
            Me.columndata_decyzji.MaxLength = 255
            Me.columnp34.MaxLength = 255
            Me.columnp35.MaxLength = 255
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
            Me.columnm1_zrodlo.MaxLength = 255
            Me.columnm1_miejsce.MaxLength = 255
            Me.columnm1_udzial.MaxLength = 255
            Me.columnm2_zrodlo.MaxLength = 255
            Me.columnm2_miejsce.MaxLength = 255
            Me.columnm2_udzial.MaxLength = 255
            Me.columnpit_5a.MaxLength = 255
            Me.columnpit_5x.MaxLength = 255
            Me.columnremanent.MaxLength = 255
            Me.columnp41.ReadOnly = true
            Me.columnk1_dochod.ReadOnly = true
            Me.columnk2_dochod.ReadOnly = true
            Me.columnk3_dochod.ReadOnly = true
            Me.columnk4_dochod.ReadOnly = true
            Me.columnk1_strata.ReadOnly = true
            Me.columnk2_strata.ReadOnly = true
            Me.columnk3_strata.ReadOnly = true
            Me.columnk4_strata.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_funkcja_pit5l_2009Row() As fk_sprawozdania_funkcja_pit5l_2009Row
            Return CType(Me.NewRow,fk_sprawozdania_funkcja_pit5l_2009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_funkcja_pit5l_2009Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_funkcja_pit5l_2009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fk_sprawozdania_funkcja_pit5l_2009RowChanged(Me, New fk_sprawozdania_funkcja_pit5l_2009RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_pit5l_2009Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fk_sprawozdania_funkcja_pit5l_2009RowChanging(Me, New fk_sprawozdania_funkcja_pit5l_2009RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_pit5l_2009Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fk_sprawozdania_funkcja_pit5l_2009RowDeleted(Me, New fk_sprawozdania_funkcja_pit5l_2009RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_pit5l_2009Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fk_sprawozdania_funkcja_pit5l_2009RowDeleting(Me, New fk_sprawozdania_funkcja_pit5l_2009RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_pit5l_2009Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_sprawozdania_funkcja_pit5l_2009Row(ByVal row As fk_sprawozdania_funkcja_pit5l_2009Row)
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
            attribute2.FixedValue = "fk_sprawozdania_funkcja_pit5l_2009DataTable"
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
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2Row)
        
        Private columnmiesiac As Global.System.Data.DataColumn
        
        Private columnrok As Global.System.Data.DataColumn
        
        Private columngrupa As Global.System.Data.DataColumn
        
        Private columnwiersz As Global.System.Data.DataColumn
        
        Private columnsymbol As Global.System.Data.DataColumn
        
        Private columnp0_naglowek As Global.System.Data.DataColumn
        
        Private columnp1_naglowek As Global.System.Data.DataColumn
        
        Private columnp2_naglowek As Global.System.Data.DataColumn
        
        Private columnp0_grupa As Global.System.Data.DataColumn
        
        Private columnp0_wiersz As Global.System.Data.DataColumn
        
        Private columnp1_wiersz As Global.System.Data.DataColumn
        
        Private columnp2_wiersz As Global.System.Data.DataColumn
        
        Private columnplacowka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property miesiacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiesiac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grupaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wierszColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwiersz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property symbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymbol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_naglowekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_naglowek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_naglowekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_naglowek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_naglowekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_naglowek
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChanging As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChanged As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowDeleting As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowDeleted As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2RowChangeEventHandler
        
    End Class
    
End Class
