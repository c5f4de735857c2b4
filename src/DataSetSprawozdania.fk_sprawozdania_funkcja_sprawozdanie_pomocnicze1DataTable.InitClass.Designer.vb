Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmiesiac = New Global.System.Data.DataColumn("miesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiesiac)
            Me.columnrok = New Global.System.Data.DataColumn("rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrok)
            Me.columnp0_A0 = New Global.System.Data.DataColumn("p0_A0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A0)
            Me.columnp0_A1 = New Global.System.Data.DataColumn("p0_A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A1)
            Me.columnp0_A2 = New Global.System.Data.DataColumn("p0_A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A2)
            Me.columnp0_A3 = New Global.System.Data.DataColumn("p0_A3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A3)
            Me.columnp0_A4 = New Global.System.Data.DataColumn("p0_A4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A4)
            Me.columnp0_A5 = New Global.System.Data.DataColumn("p0_A5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A5)
            Me.columnp0_A6 = New Global.System.Data.DataColumn("p0_A6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A6)
            Me.columnp0_A7 = New Global.System.Data.DataColumn("p0_A7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A7)
            Me.columnp0_A8 = New Global.System.Data.DataColumn("p0_A8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A8)
            Me.columnp0_A9 = New Global.System.Data.DataColumn("p0_A9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A9)
            Me.columnp0_A10 = New Global.System.Data.DataColumn("p0_A10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A10)
            Me.columnp0_A11 = New Global.System.Data.DataColumn("p0_A11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A11)
            Me.columnp0_A12 = New Global.System.Data.DataColumn("p0_A12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A12)
            Me.columnp0_A13 = New Global.System.Data.DataColumn("p0_A13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A13)
            Me.columnp0_A14 = New Global.System.Data.DataColumn("p0_A14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A14)
            Me.columnp0_A15 = New Global.System.Data.DataColumn("p0_A15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A15)
            Me.columnp0_A99 = New Global.System.Data.DataColumn("p0_A99", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_A99)
            Me.columnp0_B0 = New Global.System.Data.DataColumn("p0_B0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B0)
            Me.columnp0_B1 = New Global.System.Data.DataColumn("p0_B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B1)
            Me.columnp0_B2 = New Global.System.Data.DataColumn("p0_B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B2)
            Me.columnp0_B3 = New Global.System.Data.DataColumn("p0_B3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B3)
            Me.columnp0_B4 = New Global.System.Data.DataColumn("p0_B4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B4)
            Me.columnp0_B5 = New Global.System.Data.DataColumn("p0_B5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B5)
            Me.columnp0_B6 = New Global.System.Data.DataColumn("p0_B6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B6)
            Me.columnp0_B7 = New Global.System.Data.DataColumn("p0_B7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B7)
            Me.columnp0_B8 = New Global.System.Data.DataColumn("p0_B8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B8)
            Me.columnp0_B9 = New Global.System.Data.DataColumn("p0_B9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B9)
            Me.columnp0_B10 = New Global.System.Data.DataColumn("p0_B10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B10)
            Me.columnp0_B11 = New Global.System.Data.DataColumn("p0_B11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B11)
            Me.columnp0_B12 = New Global.System.Data.DataColumn("p0_B12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B12)
            Me.columnp0_B13 = New Global.System.Data.DataColumn("p0_B13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B13)
            Me.columnp0_B14 = New Global.System.Data.DataColumn("p0_B14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B14)
            Me.columnp0_B15 = New Global.System.Data.DataColumn("p0_B15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B15)
            Me.columnp0_B99 = New Global.System.Data.DataColumn("p0_B99", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_B99)
            Me.columnp0_C99 = New Global.System.Data.DataColumn("p0_C99", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_C99)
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
            Me.columnp0_D99 = New Global.System.Data.DataColumn("p0_D99", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp0_D99)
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
            Me.columnp1_A9 = New Global.System.Data.DataColumn("p1_A9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A9)
            Me.columnp1_A10 = New Global.System.Data.DataColumn("p1_A10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A10)
            Me.columnp1_A11 = New Global.System.Data.DataColumn("p1_A11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A11)
            Me.columnp1_A12 = New Global.System.Data.DataColumn("p1_A12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A12)
            Me.columnp1_A13 = New Global.System.Data.DataColumn("p1_A13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A13)
            Me.columnp1_A14 = New Global.System.Data.DataColumn("p1_A14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A14)
            Me.columnp1_A15 = New Global.System.Data.DataColumn("p1_A15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A15)
            Me.columnp1_B1 = New Global.System.Data.DataColumn("p1_B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B1)
            Me.columnp1_B2 = New Global.System.Data.DataColumn("p1_B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B2)
            Me.columnp1_B3 = New Global.System.Data.DataColumn("p1_B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B3)
            Me.columnp1_B4 = New Global.System.Data.DataColumn("p1_B4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B4)
            Me.columnp1_B5 = New Global.System.Data.DataColumn("p1_B5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B5)
            Me.columnp1_B6 = New Global.System.Data.DataColumn("p1_B6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B6)
            Me.columnp1_B7 = New Global.System.Data.DataColumn("p1_B7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B7)
            Me.columnp1_B8 = New Global.System.Data.DataColumn("p1_B8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B8)
            Me.columnp1_B9 = New Global.System.Data.DataColumn("p1_B9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B9)
            Me.columnp1_B10 = New Global.System.Data.DataColumn("p1_B10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B10)
            Me.columnp1_B11 = New Global.System.Data.DataColumn("p1_B11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B11)
            Me.columnp1_B12 = New Global.System.Data.DataColumn("p1_B12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B12)
            Me.columnp1_B13 = New Global.System.Data.DataColumn("p1_B13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B13)
            Me.columnp1_B14 = New Global.System.Data.DataColumn("p1_B14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B14)
            Me.columnp1_B15 = New Global.System.Data.DataColumn("p1_B15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B15)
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
            Me.columnp2_A9 = New Global.System.Data.DataColumn("p2_A9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A9)
            Me.columnp2_A10 = New Global.System.Data.DataColumn("p2_A10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A10)
            Me.columnp2_A11 = New Global.System.Data.DataColumn("p2_A11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A11)
            Me.columnp2_A12 = New Global.System.Data.DataColumn("p2_A12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A12)
            Me.columnp2_A13 = New Global.System.Data.DataColumn("p2_A13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A13)
            Me.columnp2_A14 = New Global.System.Data.DataColumn("p2_A14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A14)
            Me.columnp2_A15 = New Global.System.Data.DataColumn("p2_A15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A15)
            Me.columnp2_B1 = New Global.System.Data.DataColumn("p2_B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B1)
            Me.columnp2_B2 = New Global.System.Data.DataColumn("p2_B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B2)
            Me.columnp2_B3 = New Global.System.Data.DataColumn("p2_B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B3)
            Me.columnp2_B4 = New Global.System.Data.DataColumn("p2_B4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B4)
            Me.columnp2_B5 = New Global.System.Data.DataColumn("p2_B5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B5)
            Me.columnp2_B6 = New Global.System.Data.DataColumn("p2_B6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B6)
            Me.columnp2_B7 = New Global.System.Data.DataColumn("p2_B7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B7)
            Me.columnp2_B8 = New Global.System.Data.DataColumn("p2_B8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B8)
            Me.columnp2_B9 = New Global.System.Data.DataColumn("p2_B9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B9)
            Me.columnp2_B10 = New Global.System.Data.DataColumn("p2_B10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B10)
            Me.columnp2_B11 = New Global.System.Data.DataColumn("p2_B11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B11)
            Me.columnp2_B12 = New Global.System.Data.DataColumn("p2_B12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B12)
            Me.columnp2_B13 = New Global.System.Data.DataColumn("p2_B13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B13)
            Me.columnp2_B14 = New Global.System.Data.DataColumn("p2_B14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B14)
            Me.columnp2_B15 = New Global.System.Data.DataColumn("p2_B15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B15)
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
            Me.columnp1_naglowek = New Global.System.Data.DataColumn("p1_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_naglowek)
            Me.columnp2_naglowek = New Global.System.Data.DataColumn("p2_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_naglowek)
            Me.columnp1_A99 = New Global.System.Data.DataColumn("p1_A99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A99)
            Me.columnp2_A99 = New Global.System.Data.DataColumn("p2_A99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A99)
            Me.columnp1_B99 = New Global.System.Data.DataColumn("p1_B99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B99)
            Me.columnp2_B99 = New Global.System.Data.DataColumn("p2_B99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B99)
            Me.columnp1_D99 = New Global.System.Data.DataColumn("p1_D99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D99)
            Me.columnp2_D99 = New Global.System.Data.DataColumn("p2_D99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D99)
            Me.columnp1_C99 = New Global.System.Data.DataColumn("p1_C99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C99)
            Me.columnp2_C99 = New Global.System.Data.DataColumn("p2_C99", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C99)
            Me.columnplacowka = New Global.System.Data.DataColumn("placowka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplacowka)
            Me.columnp0_A0.MaxLength = 255
            Me.columnp0_A1.MaxLength = 255
            Me.columnp0_A2.MaxLength = 255
            Me.columnp0_A3.MaxLength = 255
            Me.columnp0_A4.MaxLength = 255
            Me.columnp0_A5.MaxLength = 255
            Me.columnp0_A6.MaxLength = 255
            Me.columnp0_A7.MaxLength = 255
            Me.columnp0_A8.MaxLength = 255
            Me.columnp0_A9.MaxLength = 255
            Me.columnp0_A10.MaxLength = 255
            Me.columnp0_A11.MaxLength = 255
            Me.columnp0_A12.MaxLength = 255
            Me.columnp0_A13.MaxLength = 255
            Me.columnp0_A14.MaxLength = 255
            Me.columnp0_A15.MaxLength = 255
            Me.columnp0_A99.MaxLength = 255
            Me.columnp0_B0.MaxLength = 255
            Me.columnp0_B1.MaxLength = 255
            Me.columnp0_B2.MaxLength = 255
            Me.columnp0_B3.MaxLength = 255
            Me.columnp0_B4.MaxLength = 255
            Me.columnp0_B5.MaxLength = 255
            Me.columnp0_B6.MaxLength = 255
            Me.columnp0_B7.MaxLength = 255
            Me.columnp0_B8.MaxLength = 255
            Me.columnp0_B9.MaxLength = 255
            Me.columnp0_B10.MaxLength = 255
            Me.columnp0_B11.MaxLength = 255
            Me.columnp0_B12.MaxLength = 255
            Me.columnp0_B13.MaxLength = 255
            Me.columnp0_B14.MaxLength = 255
            Me.columnp0_B15.MaxLength = 255
            Me.columnp0_B99.MaxLength = 255
            Me.columnp0_C99.MaxLength = 255
            Me.columnp0_D0.MaxLength = 255
            Me.columnp0_D1.MaxLength = 255
            Me.columnp0_D2.MaxLength = 255
            Me.columnp0_D3.MaxLength = 255
            Me.columnp0_D4.MaxLength = 255
            Me.columnp0_D5.MaxLength = 255
            Me.columnp0_D6.MaxLength = 255
            Me.columnp0_D7.MaxLength = 255
            Me.columnp0_D8.MaxLength = 255
            Me.columnp0_D99.MaxLength = 255
            Me.columnp1_naglowek.MaxLength = 33
            Me.columnp2_naglowek.MaxLength = 33
            Me.columnp1_C99.ReadOnly = true
            Me.columnp2_C99.ReadOnly = true
            Me.columnplacowka.ReadOnly = true
            Me.columnplacowka.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row() As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
            Return CType(Me.NewRow,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChanged(Me, New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChanging(Me, New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowDeleted(Me, New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
