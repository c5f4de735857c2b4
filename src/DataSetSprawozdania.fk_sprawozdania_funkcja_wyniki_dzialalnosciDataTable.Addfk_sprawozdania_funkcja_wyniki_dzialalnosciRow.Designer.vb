Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_funkcja_wyniki_dzialalnosciRow( _
                    ByVal miesiac As Integer,  _
                    ByVal rok As Integer,  _
                    ByVal p1_A1 As Decimal,  _
                    ByVal p1_A2 As Decimal,  _
                    ByVal p1_A3 As Decimal,  _
                    ByVal p1_A4 As Decimal,  _
                    ByVal p1_A5 As Decimal,  _
                    ByVal p1_A6 As Decimal,  _
                    ByVal p1_A7 As Decimal,  _
                    ByVal p1_A8 As Decimal,  _
                    ByVal p2_A1 As Decimal,  _
                    ByVal p2_A2 As Decimal,  _
                    ByVal p2_A3 As Decimal,  _
                    ByVal p2_A4 As Decimal,  _
                    ByVal p2_A5 As Decimal,  _
                    ByVal p2_A6 As Decimal,  _
                    ByVal p2_A7 As Decimal,  _
                    ByVal p2_A8 As Decimal,  _
                    ByVal p1_B1 As Decimal,  _
                    ByVal p1_B2 As Decimal,  _
                    ByVal p1_B3 As Decimal,  _
                    ByVal p1_B4 As Decimal,  _
                    ByVal p1_B6 As Decimal,  _
                    ByVal p2_B1 As Decimal,  _
                    ByVal p2_B2 As Decimal,  _
                    ByVal p2_B3 As Decimal,  _
                    ByVal p2_B4 As Decimal,  _
                    ByVal p2_B6 As Decimal,  _
                    ByVal p1_C1 As Decimal,  _
                    ByVal p1_C2 As Decimal,  _
                    ByVal p1_C3 As Decimal,  _
                    ByVal p1_C4 As Decimal,  _
                    ByVal p1_C5 As Decimal,  _
                    ByVal p1_C6 As Decimal,  _
                    ByVal p1_C7 As Decimal,  _
                    ByVal p2_C1 As Decimal,  _
                    ByVal p2_C2 As Decimal,  _
                    ByVal p2_C3 As Decimal,  _
                    ByVal p2_C4 As Decimal,  _
                    ByVal p2_C5 As Decimal,  _
                    ByVal p2_C6 As Decimal,  _
                    ByVal p2_C7 As Decimal,  _
                    ByVal p0_D0 As String,  _
                    ByVal p0_D1 As String,  _
                    ByVal p0_D2 As String,  _
                    ByVal p0_D3 As String,  _
                    ByVal p0_D4 As String,  _
                    ByVal p0_D5 As String,  _
                    ByVal p0_D6 As String,  _
                    ByVal p0_D7 As String,  _
                    ByVal p0_D8 As String,  _
                    ByVal p0_D9 As String,  _
                    ByVal p0_D10 As String,  _
                    ByVal p0_D11 As String,  _
                    ByVal p0_D12 As String,  _
                    ByVal p0_D13 As String,  _
                    ByVal p0_D14 As String,  _
                    ByVal p0_D15 As String,  _
                    ByVal p0_D16 As String,  _
                    ByVal p0_D17 As String,  _
                    ByVal p0_D18 As String,  _
                    ByVal p0_D19 As String,  _
                    ByVal p0_D20 As String,  _
                    ByVal p0_D21 As String,  _
                    ByVal p0_D22 As String,  _
                    ByVal p0_D23 As String,  _
                    ByVal p0_D24 As String,  _
                    ByVal p0_D25 As String,  _
                    ByVal p1_D1 As Decimal,  _
                    ByVal p1_D2 As Decimal,  _
                    ByVal p1_D3 As Decimal,  _
                    ByVal p1_D4 As Decimal,  _
                    ByVal p1_D5 As Decimal,  _
                    ByVal p1_D6 As Decimal,  _
                    ByVal p1_D7 As Decimal,  _
                    ByVal p1_D8 As Decimal,  _
                    ByVal p1_D9 As Decimal,  _
                    ByVal p1_D10 As Decimal,  _
                    ByVal p1_D11 As Decimal,  _
                    ByVal p1_D12 As Decimal,  _
                    ByVal p1_D13 As Decimal,  _
                    ByVal p1_D14 As Decimal,  _
                    ByVal p1_D15 As Decimal,  _
                    ByVal p1_D16 As Decimal,  _
                    ByVal p1_D17 As Decimal,  _
                    ByVal p1_D18 As Decimal,  _
                    ByVal p1_D19 As Decimal,  _
                    ByVal p1_D20 As Decimal,  _
                    ByVal p1_D21 As Decimal,  _
                    ByVal p1_D22 As Decimal,  _
                    ByVal p1_D23 As Decimal,  _
                    ByVal p1_D24 As Decimal,  _
                    ByVal p1_D25 As Decimal,  _
                    ByVal p2_D1 As Decimal,  _
                    ByVal p2_D2 As Decimal,  _
                    ByVal p2_D3 As Decimal,  _
                    ByVal p2_D4 As Decimal,  _
                    ByVal p2_D5 As Decimal,  _
                    ByVal p2_D6 As Decimal,  _
                    ByVal p2_D7 As Decimal,  _
                    ByVal p2_D8 As Decimal,  _
                    ByVal p2_D9 As Decimal,  _
                    ByVal p2_D10 As Decimal,  _
                    ByVal p2_D11 As Decimal,  _
                    ByVal p2_D12 As Decimal,  _
                    ByVal p2_D13 As Decimal,  _
                    ByVal p2_D14 As Decimal,  _
                    ByVal p2_D15 As Decimal,  _
                    ByVal p2_D16 As Decimal,  _
                    ByVal p2_D17 As Decimal,  _
                    ByVal p2_D18 As Decimal,  _
                    ByVal p2_D19 As Decimal,  _
                    ByVal p2_D20 As Decimal,  _
                    ByVal p2_D21 As Decimal,  _
                    ByVal p2_D22 As Decimal,  _
                    ByVal p2_D23 As Decimal,  _
                    ByVal p2_D24 As Decimal,  _
                    ByVal p2_D25 As Decimal,  _
                    ByVal opis As String,  _
                    ByVal p0_naglowek As String,  _
                    ByVal p1_naglowek As String,  _
                    ByVal p2_naglowek As String,  _
                    ByVal p1_B5 As Decimal,  _
                    ByVal p2_B5 As Decimal,  _
                    ByVal p1_D99 As Decimal,  _
                    ByVal p2_D99 As Decimal,  _
                    ByVal p1_B7 As Decimal,  _
                    ByVal p2_B7 As Decimal) As fk_sprawozdania_funkcja_wyniki_dzialalnosciRow
            Dim rowfk_sprawozdania_funkcja_wyniki_dzialalnosciRow As fk_sprawozdania_funkcja_wyniki_dzialalnosciRow = CType(Me.NewRow,fk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
            Dim columnValuesArray() As Object = New Object() {miesiac, rok, p1_A1, p1_A2, p1_A3, p1_A4, p1_A5, p1_A6, p1_A7, p1_A8, p2_A1, p2_A2, p2_A3, p2_A4, p2_A5, p2_A6, p2_A7, p2_A8, p1_B1, p1_B2, p1_B3, p1_B4, p1_B6, p2_B1, p2_B2, p2_B3, p2_B4, p2_B6, p1_C1, p1_C2, p1_C3, p1_C4, p1_C5, p1_C6, p1_C7, p2_C1, p2_C2, p2_C3, p2_C4, p2_C5, p2_C6, p2_C7, p0_D0, p0_D1, p0_D2, p0_D3, p0_D4, p0_D5, p0_D6, p0_D7, p0_D8, p0_D9, p0_D10, p0_D11, p0_D12, p0_D13, p0_D14, p0_D15, p0_D16, p0_D17, p0_D18, p0_D19, p0_D20, p0_D21, p0_D22, p0_D23, p0_D24, p0_D25, p1_D1, p1_D2, p1_D3, p1_D4, p1_D5, p1_D6, p1_D7, p1_D8, p1_D9, p1_D10, p1_D11, p1_D12, p1_D13, p1_D14, p1_D15, p1_D16, p1_D17, p1_D18, p1_D19, p1_D20, p1_D21, p1_D22, p1_D23, p1_D24, p1_D25, p2_D1, p2_D2, p2_D3, p2_D4, p2_D5, p2_D6, p2_D7, p2_D8, p2_D9, p2_D10, p2_D11, p2_D12, p2_D13, p2_D14, p2_D15, p2_D16, p2_D17, p2_D18, p2_D19, p2_D20, p2_D21, p2_D22, p2_D23, p2_D24, p2_D25, opis, p0_naglowek, p1_naglowek, p2_naglowek, p1_B5, p2_B5, p1_D99, p2_D99, p1_B7, p2_B7}
            rowfk_sprawozdania_funkcja_wyniki_dzialalnosciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
            Return rowfk_sprawozdania_funkcja_wyniki_dzialalnosciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable = CType(MyBase.Clone,fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmiesiac = MyBase.Columns("miesiac")
            Me.columnrok = MyBase.Columns("rok")
            Me.columnp1_A1 = MyBase.Columns("p1_A1")
            Me.columnp1_A2 = MyBase.Columns("p1_A2")
            Me.columnp1_A3 = MyBase.Columns("p1_A3")
            Me.columnp1_A4 = MyBase.Columns("p1_A4")
            Me.columnp1_A5 = MyBase.Columns("p1_A5")
            Me.columnp1_A6 = MyBase.Columns("p1_A6")
            Me.columnp1_A7 = MyBase.Columns("p1_A7")
            Me.columnp1_A8 = MyBase.Columns("p1_A8")
            Me.columnp2_A1 = MyBase.Columns("p2_A1")
            Me.columnp2_A2 = MyBase.Columns("p2_A2")
            Me.columnp2_A3 = MyBase.Columns("p2_A3")
            Me.columnp2_A4 = MyBase.Columns("p2_A4")
            Me.columnp2_A5 = MyBase.Columns("p2_A5")
            Me.columnp2_A6 = MyBase.Columns("p2_A6")
            Me.columnp2_A7 = MyBase.Columns("p2_A7")
            Me.columnp2_A8 = MyBase.Columns("p2_A8")
            Me.columnp1_B1 = MyBase.Columns("p1_B1")
            Me.columnp1_B2 = MyBase.Columns("p1_B2")
            Me.columnp1_B3 = MyBase.Columns("p1_B3")
            Me.columnp1_B4 = MyBase.Columns("p1_B4")
            Me.columnp1_B6 = MyBase.Columns("p1_B6")
            Me.columnp2_B1 = MyBase.Columns("p2_B1")
            Me.columnp2_B2 = MyBase.Columns("p2_B2")
            Me.columnp2_B3 = MyBase.Columns("p2_B3")
            Me.columnp2_B4 = MyBase.Columns("p2_B4")
            Me.columnp2_B6 = MyBase.Columns("p2_B6")
            Me.columnp1_C1 = MyBase.Columns("p1_C1")
            Me.columnp1_C2 = MyBase.Columns("p1_C2")
            Me.columnp1_C3 = MyBase.Columns("p1_C3")
            Me.columnp1_C4 = MyBase.Columns("p1_C4")
            Me.columnp1_C5 = MyBase.Columns("p1_C5")
            Me.columnp1_C6 = MyBase.Columns("p1_C6")
            Me.columnp1_C7 = MyBase.Columns("p1_C7")
            Me.columnp2_C1 = MyBase.Columns("p2_C1")
            Me.columnp2_C2 = MyBase.Columns("p2_C2")
            Me.columnp2_C3 = MyBase.Columns("p2_C3")
            Me.columnp2_C4 = MyBase.Columns("p2_C4")
            Me.columnp2_C5 = MyBase.Columns("p2_C5")
            Me.columnp2_C6 = MyBase.Columns("p2_C6")
            Me.columnp2_C7 = MyBase.Columns("p2_C7")
            Me.columnp0_D0 = MyBase.Columns("p0_D0")
            Me.columnp0_D1 = MyBase.Columns("p0_D1")
            Me.columnp0_D2 = MyBase.Columns("p0_D2")
            Me.columnp0_D3 = MyBase.Columns("p0_D3")
            Me.columnp0_D4 = MyBase.Columns("p0_D4")
            Me.columnp0_D5 = MyBase.Columns("p0_D5")
            Me.columnp0_D6 = MyBase.Columns("p0_D6")
            Me.columnp0_D7 = MyBase.Columns("p0_D7")
            Me.columnp0_D8 = MyBase.Columns("p0_D8")
            Me.columnp0_D9 = MyBase.Columns("p0_D9")
            Me.columnp0_D10 = MyBase.Columns("p0_D10")
            Me.columnp0_D11 = MyBase.Columns("p0_D11")
            Me.columnp0_D12 = MyBase.Columns("p0_D12")
            Me.columnp0_D13 = MyBase.Columns("p0_D13")
            Me.columnp0_D14 = MyBase.Columns("p0_D14")
            Me.columnp0_D15 = MyBase.Columns("p0_D15")
            Me.columnp0_D16 = MyBase.Columns("p0_D16")
            Me.columnp0_D17 = MyBase.Columns("p0_D17")
            Me.columnp0_D18 = MyBase.Columns("p0_D18")
            Me.columnp0_D19 = MyBase.Columns("p0_D19")
            Me.columnp0_D20 = MyBase.Columns("p0_D20")
            Me.columnp0_D21 = MyBase.Columns("p0_D21")
            Me.columnp0_D22 = MyBase.Columns("p0_D22")
            Me.columnp0_D23 = MyBase.Columns("p0_D23")
            Me.columnp0_D24 = MyBase.Columns("p0_D24")
            Me.columnp0_D25 = MyBase.Columns("p0_D25")
            Me.columnp1_D1 = MyBase.Columns("p1_D1")
            Me.columnp1_D2 = MyBase.Columns("p1_D2")
            Me.columnp1_D3 = MyBase.Columns("p1_D3")
            Me.columnp1_D4 = MyBase.Columns("p1_D4")
            Me.columnp1_D5 = MyBase.Columns("p1_D5")
            Me.columnp1_D6 = MyBase.Columns("p1_D6")
            Me.columnp1_D7 = MyBase.Columns("p1_D7")
            Me.columnp1_D8 = MyBase.Columns("p1_D8")
            Me.columnp1_D9 = MyBase.Columns("p1_D9")
            Me.columnp1_D10 = MyBase.Columns("p1_D10")
            Me.columnp1_D11 = MyBase.Columns("p1_D11")
            Me.columnp1_D12 = MyBase.Columns("p1_D12")
            Me.columnp1_D13 = MyBase.Columns("p1_D13")
            Me.columnp1_D14 = MyBase.Columns("p1_D14")
            Me.columnp1_D15 = MyBase.Columns("p1_D15")
            Me.columnp1_D16 = MyBase.Columns("p1_D16")
            Me.columnp1_D17 = MyBase.Columns("p1_D17")
            Me.columnp1_D18 = MyBase.Columns("p1_D18")
            Me.columnp1_D19 = MyBase.Columns("p1_D19")
            Me.columnp1_D20 = MyBase.Columns("p1_D20")
            Me.columnp1_D21 = MyBase.Columns("p1_D21")
            Me.columnp1_D22 = MyBase.Columns("p1_D22")
            Me.columnp1_D23 = MyBase.Columns("p1_D23")
            Me.columnp1_D24 = MyBase.Columns("p1_D24")
            Me.columnp1_D25 = MyBase.Columns("p1_D25")
            Me.columnp2_D1 = MyBase.Columns("p2_D1")
            Me.columnp2_D2 = MyBase.Columns("p2_D2")
            Me.columnp2_D3 = MyBase.Columns("p2_D3")
            Me.columnp2_D4 = MyBase.Columns("p2_D4")
            Me.columnp2_D5 = MyBase.Columns("p2_D5")
            Me.columnp2_D6 = MyBase.Columns("p2_D6")
            Me.columnp2_D7 = MyBase.Columns("p2_D7")
            Me.columnp2_D8 = MyBase.Columns("p2_D8")
            Me.columnp2_D9 = MyBase.Columns("p2_D9")
            Me.columnp2_D10 = MyBase.Columns("p2_D10")
            Me.columnp2_D11 = MyBase.Columns("p2_D11")
            Me.columnp2_D12 = MyBase.Columns("p2_D12")
            Me.columnp2_D13 = MyBase.Columns("p2_D13")
            Me.columnp2_D14 = MyBase.Columns("p2_D14")
            Me.columnp2_D15 = MyBase.Columns("p2_D15")
            Me.columnp2_D16 = MyBase.Columns("p2_D16")
            Me.columnp2_D17 = MyBase.Columns("p2_D17")
            Me.columnp2_D18 = MyBase.Columns("p2_D18")
            Me.columnp2_D19 = MyBase.Columns("p2_D19")
            Me.columnp2_D20 = MyBase.Columns("p2_D20")
            Me.columnp2_D21 = MyBase.Columns("p2_D21")
            Me.columnp2_D22 = MyBase.Columns("p2_D22")
            Me.columnp2_D23 = MyBase.Columns("p2_D23")
            Me.columnp2_D24 = MyBase.Columns("p2_D24")
            Me.columnp2_D25 = MyBase.Columns("p2_D25")
            Me.columnopis = MyBase.Columns("opis")
            Me.columnp0_naglowek = MyBase.Columns("p0_naglowek")
            Me.columnp1_naglowek = MyBase.Columns("p1_naglowek")
            Me.columnp2_naglowek = MyBase.Columns("p2_naglowek")
            Me.columnp1_B5 = MyBase.Columns("p1_B5")
            Me.columnp2_B5 = MyBase.Columns("p2_B5")
            Me.columnp1_D99 = MyBase.Columns("p1_D99")
            Me.columnp2_D99 = MyBase.Columns("p2_D99")
            Me.columnp1_B7 = MyBase.Columns("p1_B7")
            Me.columnp2_B7 = MyBase.Columns("p2_B7")
        End Sub
        
    End Class
    
End Class
