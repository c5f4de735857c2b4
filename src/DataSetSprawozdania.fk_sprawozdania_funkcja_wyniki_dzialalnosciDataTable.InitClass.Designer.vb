Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmiesiac = New Global.System.Data.DataColumn("miesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiesiac)
            Me.columnrok = New Global.System.Data.DataColumn("rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrok)
            Me.columnp1_A1 = New Global.System.Data.DataColumn("p1_A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A1)
            Me.columnp1_A2 = New Global.System.Data.DataColumn("p1_A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A2)
            Me.columnp1_A3 = New Global.System.Data.DataColumn("p1_A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A3)
            Me.columnp1_A4 = New Global.System.Data.DataColumn("p1_A4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A4)
            Me.columnp1_A5 = New Global.System.Data.DataColumn("p1_A5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A5)
            Me.columnp1_A6 = New Global.System.Data.DataColumn("p1_A6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A6)
            Me.columnp1_A7 = New Global.System.Data.DataColumn("p1_A7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A7)
            Me.columnp1_A8 = New Global.System.Data.DataColumn("p1_A8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A8)
            Me.columnp2_A1 = New Global.System.Data.DataColumn("p2_A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A1)
            Me.columnp2_A2 = New Global.System.Data.DataColumn("p2_A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A2)
            Me.columnp2_A3 = New Global.System.Data.DataColumn("p2_A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A3)
            Me.columnp2_A4 = New Global.System.Data.DataColumn("p2_A4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A4)
            Me.columnp2_A5 = New Global.System.Data.DataColumn("p2_A5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A5)
            Me.columnp2_A6 = New Global.System.Data.DataColumn("p2_A6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A6)
            Me.columnp2_A7 = New Global.System.Data.DataColumn("p2_A7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A7)
            Me.columnp2_A8 = New Global.System.Data.DataColumn("p2_A8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A8)
            Me.columnp1_B1 = New Global.System.Data.DataColumn("p1_B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B1)
            Me.columnp1_B2 = New Global.System.Data.DataColumn("p1_B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B2)
            Me.columnp1_B3 = New Global.System.Data.DataColumn("p1_B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B3)
            Me.columnp1_B4 = New Global.System.Data.DataColumn("p1_B4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B4)
            Me.columnp1_B6 = New Global.System.Data.DataColumn("p1_B6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B6)
            Me.columnp2_B1 = New Global.System.Data.DataColumn("p2_B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B1)
            Me.columnp2_B2 = New Global.System.Data.DataColumn("p2_B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B2)
            Me.columnp2_B3 = New Global.System.Data.DataColumn("p2_B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B3)
            Me.columnp2_B4 = New Global.System.Data.DataColumn("p2_B4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B4)
            Me.columnp2_B6 = New Global.System.Data.DataColumn("p2_B6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B6)
            Me.columnp1_C1 = New Global.System.Data.DataColumn("p1_C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C1)
            Me.columnp1_C2 = New Global.System.Data.DataColumn("p1_C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C2)
            Me.columnp1_C3 = New Global.System.Data.DataColumn("p1_C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C3)
            Me.columnp1_C4 = New Global.System.Data.DataColumn("p1_C4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C4)
            Me.columnp1_C5 = New Global.System.Data.DataColumn("p1_C5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C5)
            Me.columnp1_C6 = New Global.System.Data.DataColumn("p1_C6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C6)
            Me.columnp1_C7 = New Global.System.Data.DataColumn("p1_C7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C7)
            Me.columnp2_C1 = New Global.System.Data.DataColumn("p2_C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C1)
            Me.columnp2_C2 = New Global.System.Data.DataColumn("p2_C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C2)
            Me.columnp2_C3 = New Global.System.Data.DataColumn("p2_C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C3)
            Me.columnp2_C4 = New Global.System.Data.DataColumn("p2_C4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C4)
            Me.columnp2_C5 = New Global.System.Data.DataColumn("p2_C5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C5)
            Me.columnp2_C6 = New Global.System.Data.DataColumn("p2_C6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C6)
            Me.columnp2_C7 = New Global.System.Data.DataColumn("p2_C7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C7)
            Me.columnp0_D0 = New Global.System.Data.DataColumn("p0_D0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D0)
            Me.columnp0_D1 = New Global.System.Data.DataColumn("p0_D1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D1)
            Me.columnp0_D2 = New Global.System.Data.DataColumn("p0_D2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D2)
            Me.columnp0_D3 = New Global.System.Data.DataColumn("p0_D3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D3)
            Me.columnp0_D4 = New Global.System.Data.DataColumn("p0_D4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D4)
            Me.columnp0_D5 = New Global.System.Data.DataColumn("p0_D5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D5)
            Me.columnp0_D6 = New Global.System.Data.DataColumn("p0_D6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D6)
            Me.columnp0_D7 = New Global.System.Data.DataColumn("p0_D7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D7)
            Me.columnp0_D8 = New Global.System.Data.DataColumn("p0_D8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D8)
            Me.columnp0_D9 = New Global.System.Data.DataColumn("p0_D9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D9)
            Me.columnp0_D10 = New Global.System.Data.DataColumn("p0_D10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D10)
            Me.columnp0_D11 = New Global.System.Data.DataColumn("p0_D11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D11)
            Me.columnp0_D12 = New Global.System.Data.DataColumn("p0_D12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D12)
            Me.columnp0_D13 = New Global.System.Data.DataColumn("p0_D13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D13)
            Me.columnp0_D14 = New Global.System.Data.DataColumn("p0_D14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D14)
            Me.columnp0_D15 = New Global.System.Data.DataColumn("p0_D15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D15)
            Me.columnp0_D16 = New Global.System.Data.DataColumn("p0_D16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D16)
            Me.columnp0_D17 = New Global.System.Data.DataColumn("p0_D17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D17)
            Me.columnp0_D18 = New Global.System.Data.DataColumn("p0_D18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D18)
            Me.columnp0_D19 = New Global.System.Data.DataColumn("p0_D19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D19)
            Me.columnp0_D20 = New Global.System.Data.DataColumn("p0_D20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D20)
            Me.columnp0_D21 = New Global.System.Data.DataColumn("p0_D21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D21)
            Me.columnp0_D22 = New Global.System.Data.DataColumn("p0_D22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D22)
            Me.columnp0_D23 = New Global.System.Data.DataColumn("p0_D23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D23)
            Me.columnp0_D24 = New Global.System.Data.DataColumn("p0_D24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D24)
            Me.columnp0_D25 = New Global.System.Data.DataColumn("p0_D25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D25)
            Me.columnp1_D1 = New Global.System.Data.DataColumn("p1_D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D1)
            Me.columnp1_D2 = New Global.System.Data.DataColumn("p1_D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D2)
            Me.columnp1_D3 = New Global.System.Data.DataColumn("p1_D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D3)
            Me.columnp1_D4 = New Global.System.Data.DataColumn("p1_D4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D4)
            Me.columnp1_D5 = New Global.System.Data.DataColumn("p1_D5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D5)
            Me.columnp1_D6 = New Global.System.Data.DataColumn("p1_D6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D6)
            Me.columnp1_D7 = New Global.System.Data.DataColumn("p1_D7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D7)
            Me.columnp1_D8 = New Global.System.Data.DataColumn("p1_D8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D8)
            Me.columnp1_D9 = New Global.System.Data.DataColumn("p1_D9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D9)
            Me.columnp1_D10 = New Global.System.Data.DataColumn("p1_D10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D10)
            Me.columnp1_D11 = New Global.System.Data.DataColumn("p1_D11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D11)
            Me.columnp1_D12 = New Global.System.Data.DataColumn("p1_D12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D12)
            Me.columnp1_D13 = New Global.System.Data.DataColumn("p1_D13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D13)
            Me.columnp1_D14 = New Global.System.Data.DataColumn("p1_D14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D14)
            Me.columnp1_D15 = New Global.System.Data.DataColumn("p1_D15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D15)
            Me.columnp1_D16 = New Global.System.Data.DataColumn("p1_D16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D16)
            Me.columnp1_D17 = New Global.System.Data.DataColumn("p1_D17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D17)
            Me.columnp1_D18 = New Global.System.Data.DataColumn("p1_D18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D18)
            Me.columnp1_D19 = New Global.System.Data.DataColumn("p1_D19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D19)
            Me.columnp1_D20 = New Global.System.Data.DataColumn("p1_D20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D20)
            Me.columnp1_D21 = New Global.System.Data.DataColumn("p1_D21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D21)
            Me.columnp1_D22 = New Global.System.Data.DataColumn("p1_D22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D22)
            Me.columnp1_D23 = New Global.System.Data.DataColumn("p1_D23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D23)
            Me.columnp1_D24 = New Global.System.Data.DataColumn("p1_D24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D24)
            Me.columnp1_D25 = New Global.System.Data.DataColumn("p1_D25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D25)
            Me.columnp2_D1 = New Global.System.Data.DataColumn("p2_D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D1)
            Me.columnp2_D2 = New Global.System.Data.DataColumn("p2_D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D2)
            Me.columnp2_D3 = New Global.System.Data.DataColumn("p2_D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D3)
            Me.columnp2_D4 = New Global.System.Data.DataColumn("p2_D4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D4)
            Me.columnp2_D5 = New Global.System.Data.DataColumn("p2_D5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D5)
            Me.columnp2_D6 = New Global.System.Data.DataColumn("p2_D6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D6)
            Me.columnp2_D7 = New Global.System.Data.DataColumn("p2_D7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D7)
            Me.columnp2_D8 = New Global.System.Data.DataColumn("p2_D8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D8)
            Me.columnp2_D9 = New Global.System.Data.DataColumn("p2_D9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D9)
            Me.columnp2_D10 = New Global.System.Data.DataColumn("p2_D10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D10)
            Me.columnp2_D11 = New Global.System.Data.DataColumn("p2_D11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D11)
            Me.columnp2_D12 = New Global.System.Data.DataColumn("p2_D12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D12)
            Me.columnp2_D13 = New Global.System.Data.DataColumn("p2_D13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D13)
            Me.columnp2_D14 = New Global.System.Data.DataColumn("p2_D14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D14)
            Me.columnp2_D15 = New Global.System.Data.DataColumn("p2_D15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D15)
            Me.columnp2_D16 = New Global.System.Data.DataColumn("p2_D16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D16)
            Me.columnp2_D17 = New Global.System.Data.DataColumn("p2_D17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D17)
            Me.columnp2_D18 = New Global.System.Data.DataColumn("p2_D18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D18)
            Me.columnp2_D19 = New Global.System.Data.DataColumn("p2_D19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D19)
            Me.columnp2_D20 = New Global.System.Data.DataColumn("p2_D20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D20)
            Me.columnp2_D21 = New Global.System.Data.DataColumn("p2_D21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D21)
            Me.columnp2_D22 = New Global.System.Data.DataColumn("p2_D22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D22)
            Me.columnp2_D23 = New Global.System.Data.DataColumn("p2_D23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D23)
            Me.columnp2_D24 = New Global.System.Data.DataColumn("p2_D24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D24)
            Me.columnp2_D25 = New Global.System.Data.DataColumn("p2_D25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D25)
            Me.columnopis = New Global.System.Data.DataColumn("opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopis)
            Me.columnp0_naglowek = New Global.System.Data.DataColumn("p0_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_naglowek)
            Me.columnp1_naglowek = New Global.System.Data.DataColumn("p1_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_naglowek)
            Me.columnp2_naglowek = New Global.System.Data.DataColumn("p2_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_naglowek)
            Me.columnp1_B5 = New Global.System.Data.DataColumn("p1_B5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B5)
            Me.columnp2_B5 = New Global.System.Data.DataColumn("p2_B5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B5)
            Me.columnp1_D99 = New Global.System.Data.DataColumn("p1_D99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D99)
            Me.columnp2_D99 = New Global.System.Data.DataColumn("p2_D99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D99)
            Me.columnp1_B7 = New Global.System.Data.DataColumn("p1_B7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B7)
            Me.columnp2_B7 = New Global.System.Data.DataColumn("p2_B7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B7)
            Me.columnp0_D0.MaxLength = 255
            Me.columnp0_D1.MaxLength = 255
            Me.columnp0_D2.MaxLength = 255
            Me.columnp0_D3.MaxLength = 255
            Me.columnp0_D4.MaxLength = 255
            Me.columnp0_D5.MaxLength = 255
            Me.columnp0_D6.MaxLength = 255
            Me.columnp0_D7.MaxLength = 255
            Me.columnp0_D8.MaxLength = 255
            Me.columnp0_D9.MaxLength = 255
            Me.columnp0_D10.MaxLength = 255
            Me.columnp0_D11.MaxLength = 255
            Me.columnp0_D12.MaxLength = 255
            Me.columnp0_D13.MaxLength = 255
            Me.columnp0_D14.MaxLength = 255
            Me.columnp0_D15.MaxLength = 255
            Me.columnp0_D16.MaxLength = 255
            Me.columnp0_D17.MaxLength = 255
            Me.columnp0_D18.MaxLength = 255
            Me.columnp0_D19.MaxLength = 255
            Me.columnp0_D20.MaxLength = 255
            Me.columnp0_D21.MaxLength = 255
            Me.columnp0_D22.MaxLength = 255
            Me.columnp0_D23.MaxLength = 255
            Me.columnp0_D24.MaxLength = 255
            Me.columnp0_D25.MaxLength = 255
            Me.columnopis.MaxLength = 250
            Me.columnp0_naglowek.MaxLength = 270
            Me.columnp1_naglowek.MaxLength = 33
            Me.columnp2_naglowek.MaxLength = 33
            Me.columnp1_B7.ReadOnly = true
            Me.columnp2_B7.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_funkcja_wyniki_dzialalnosciRow() As fk_sprawozdania_funkcja_wyniki_dzialalnosciRow
            Return CType(Me.NewRow,fk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_funkcja_wyniki_dzialalnosciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChanged(Me, New fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_wyniki_dzialalnosciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChanging(Me, New fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_wyniki_dzialalnosciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_sprawozdania_funkcja_wyniki_dzialalnosciRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_wyniki_dzialalnosciRowDeleted(Me, New fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_wyniki_dzialalnosciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_sprawozdania_funkcja_wyniki_dzialalnosciRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_wyniki_dzialalnosciRowDeleting(Me, New fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_wyniki_dzialalnosciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_sprawozdania_funkcja_wyniki_dzialalnosciRow(ByVal row As fk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
