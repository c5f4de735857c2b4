Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row( _
                    ByVal miesiac As Integer,  _
                    ByVal rok As Integer,  _
                    ByVal p0_A0 As String,  _
                    ByVal p0_A1 As String,  _
                    ByVal p0_A2 As String,  _
                    ByVal p0_A3 As String,  _
                    ByVal p0_A4 As String,  _
                    ByVal p0_A5 As String,  _
                    ByVal p0_A6 As String,  _
                    ByVal p0_A7 As String,  _
                    ByVal p0_A8 As String,  _
                    ByVal p0_A9 As String,  _
                    ByVal p0_A10 As String,  _
                    ByVal p0_A11 As String,  _
                    ByVal p0_A12 As String,  _
                    ByVal p0_A13 As String,  _
                    ByVal p0_A14 As String,  _
                    ByVal p0_A15 As String,  _
                    ByVal p0_A99 As String,  _
                    ByVal p0_B0 As String,  _
                    ByVal p0_B1 As String,  _
                    ByVal p0_B2 As String,  _
                    ByVal p0_B3 As String,  _
                    ByVal p0_B4 As String,  _
                    ByVal p0_B5 As String,  _
                    ByVal p0_B6 As String,  _
                    ByVal p0_B7 As String,  _
                    ByVal p0_B8 As String,  _
                    ByVal p0_B9 As String,  _
                    ByVal p0_B10 As String,  _
                    ByVal p0_B11 As String,  _
                    ByVal p0_B12 As String,  _
                    ByVal p0_B13 As String,  _
                    ByVal p0_B14 As String,  _
                    ByVal p0_B15 As String,  _
                    ByVal p0_B99 As String,  _
                    ByVal p0_C99 As String,  _
                    ByVal p0_D0 As String,  _
                    ByVal p0_D1 As String,  _
                    ByVal p0_D2 As String,  _
                    ByVal p0_D3 As String,  _
                    ByVal p0_D4 As String,  _
                    ByVal p0_D5 As String,  _
                    ByVal p0_D6 As String,  _
                    ByVal p0_D7 As String,  _
                    ByVal p0_D8 As String,  _
                    ByVal p0_D99 As String,  _
                    ByVal p1_A1 As Decimal,  _
                    ByVal p1_A2 As Decimal,  _
                    ByVal p1_A3 As Decimal,  _
                    ByVal p1_A4 As Decimal,  _
                    ByVal p1_A5 As Decimal,  _
                    ByVal p1_A6 As Decimal,  _
                    ByVal p1_A7 As Decimal,  _
                    ByVal p1_A8 As Decimal,  _
                    ByVal p1_A9 As Decimal,  _
                    ByVal p1_A10 As Decimal,  _
                    ByVal p1_A11 As Decimal,  _
                    ByVal p1_A12 As Decimal,  _
                    ByVal p1_A13 As Decimal,  _
                    ByVal p1_A14 As Decimal,  _
                    ByVal p1_A15 As Decimal,  _
                    ByVal p1_B1 As Decimal,  _
                    ByVal p1_B2 As Decimal,  _
                    ByVal p1_B3 As Decimal,  _
                    ByVal p1_B4 As Decimal,  _
                    ByVal p1_B5 As Decimal,  _
                    ByVal p1_B6 As Decimal,  _
                    ByVal p1_B7 As Decimal,  _
                    ByVal p1_B8 As Decimal,  _
                    ByVal p1_B9 As Decimal,  _
                    ByVal p1_B10 As Decimal,  _
                    ByVal p1_B11 As Decimal,  _
                    ByVal p1_B12 As Decimal,  _
                    ByVal p1_B13 As Decimal,  _
                    ByVal p1_B14 As Decimal,  _
                    ByVal p1_B15 As Decimal,  _
                    ByVal p1_D1 As Decimal,  _
                    ByVal p1_D2 As Decimal,  _
                    ByVal p1_D3 As Decimal,  _
                    ByVal p1_D4 As Decimal,  _
                    ByVal p1_D5 As Decimal,  _
                    ByVal p1_D6 As Decimal,  _
                    ByVal p1_D7 As Decimal,  _
                    ByVal p1_D8 As Decimal,  _
                    ByVal p2_A1 As Decimal,  _
                    ByVal p2_A2 As Decimal,  _
                    ByVal p2_A3 As Decimal,  _
                    ByVal p2_A4 As Decimal,  _
                    ByVal p2_A5 As Decimal,  _
                    ByVal p2_A6 As Decimal,  _
                    ByVal p2_A7 As Decimal,  _
                    ByVal p2_A8 As Decimal,  _
                    ByVal p2_A9 As Decimal,  _
                    ByVal p2_A10 As Decimal,  _
                    ByVal p2_A11 As Decimal,  _
                    ByVal p2_A12 As Decimal,  _
                    ByVal p2_A13 As Decimal,  _
                    ByVal p2_A14 As Decimal,  _
                    ByVal p2_A15 As Decimal,  _
                    ByVal p2_B1 As Decimal,  _
                    ByVal p2_B2 As Decimal,  _
                    ByVal p2_B3 As Decimal,  _
                    ByVal p2_B4 As Decimal,  _
                    ByVal p2_B5 As Decimal,  _
                    ByVal p2_B6 As Decimal,  _
                    ByVal p2_B7 As Decimal,  _
                    ByVal p2_B8 As Decimal,  _
                    ByVal p2_B9 As Decimal,  _
                    ByVal p2_B10 As Decimal,  _
                    ByVal p2_B11 As Decimal,  _
                    ByVal p2_B12 As Decimal,  _
                    ByVal p2_B13 As Decimal,  _
                    ByVal p2_B14 As Decimal,  _
                    ByVal p2_B15 As Decimal,  _
                    ByVal p2_D1 As Decimal,  _
                    ByVal p2_D2 As Decimal,  _
                    ByVal p2_D3 As Decimal,  _
                    ByVal p2_D4 As Decimal,  _
                    ByVal p2_D5 As Decimal,  _
                    ByVal p2_D6 As Decimal,  _
                    ByVal p2_D7 As Decimal,  _
                    ByVal p2_D8 As Decimal,  _
                    ByVal p1_naglowek As String,  _
                    ByVal p2_naglowek As String,  _
                    ByVal p1_A99 As Decimal,  _
                    ByVal p2_A99 As Decimal,  _
                    ByVal p1_B99 As Decimal,  _
                    ByVal p2_B99 As Decimal,  _
                    ByVal p1_D99 As Decimal,  _
                    ByVal p2_D99 As Decimal,  _
                    ByVal p1_C99 As Decimal,  _
                    ByVal p2_C99 As Decimal,  _
                    ByVal placowka As String) As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
            Dim rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row = CType(Me.NewRow,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row)
            Dim columnValuesArray() As Object = New Object() {miesiac, rok, p0_A0, p0_A1, p0_A2, p0_A3, p0_A4, p0_A5, p0_A6, p0_A7, p0_A8, p0_A9, p0_A10, p0_A11, p0_A12, p0_A13, p0_A14, p0_A15, p0_A99, p0_B0, p0_B1, p0_B2, p0_B3, p0_B4, p0_B5, p0_B6, p0_B7, p0_B8, p0_B9, p0_B10, p0_B11, p0_B12, p0_B13, p0_B14, p0_B15, p0_B99, p0_C99, p0_D0, p0_D1, p0_D2, p0_D3, p0_D4, p0_D5, p0_D6, p0_D7, p0_D8, p0_D99, p1_A1, p1_A2, p1_A3, p1_A4, p1_A5, p1_A6, p1_A7, p1_A8, p1_A9, p1_A10, p1_A11, p1_A12, p1_A13, p1_A14, p1_A15, p1_B1, p1_B2, p1_B3, p1_B4, p1_B5, p1_B6, p1_B7, p1_B8, p1_B9, p1_B10, p1_B11, p1_B12, p1_B13, p1_B14, p1_B15, p1_D1, p1_D2, p1_D3, p1_D4, p1_D5, p1_D6, p1_D7, p1_D8, p2_A1, p2_A2, p2_A3, p2_A4, p2_A5, p2_A6, p2_A7, p2_A8, p2_A9, p2_A10, p2_A11, p2_A12, p2_A13, p2_A14, p2_A15, p2_B1, p2_B2, p2_B3, p2_B4, p2_B5, p2_B6, p2_B7, p2_B8, p2_B9, p2_B10, p2_B11, p2_B12, p2_B13, p2_B14, p2_B15, p2_D1, p2_D2, p2_D3, p2_D4, p2_D5, p2_D6, p2_D7, p2_D8, p1_naglowek, p2_naglowek, p1_A99, p2_A99, p1_B99, p2_B99, p1_D99, p2_D99, p1_C99, p2_C99, placowka}
            rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row)
            Return rowfk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable = CType(MyBase.Clone,fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmiesiac = MyBase.Columns("miesiac")
            Me.columnrok = MyBase.Columns("rok")
            Me.columnp0_A0 = MyBase.Columns("p0_A0")
            Me.columnp0_A1 = MyBase.Columns("p0_A1")
            Me.columnp0_A2 = MyBase.Columns("p0_A2")
            Me.columnp0_A3 = MyBase.Columns("p0_A3")
            Me.columnp0_A4 = MyBase.Columns("p0_A4")
            Me.columnp0_A5 = MyBase.Columns("p0_A5")
            Me.columnp0_A6 = MyBase.Columns("p0_A6")
            Me.columnp0_A7 = MyBase.Columns("p0_A7")
            Me.columnp0_A8 = MyBase.Columns("p0_A8")
            Me.columnp0_A9 = MyBase.Columns("p0_A9")
            Me.columnp0_A10 = MyBase.Columns("p0_A10")
            Me.columnp0_A11 = MyBase.Columns("p0_A11")
            Me.columnp0_A12 = MyBase.Columns("p0_A12")
            Me.columnp0_A13 = MyBase.Columns("p0_A13")
            Me.columnp0_A14 = MyBase.Columns("p0_A14")
            Me.columnp0_A15 = MyBase.Columns("p0_A15")
            Me.columnp0_A99 = MyBase.Columns("p0_A99")
            Me.columnp0_B0 = MyBase.Columns("p0_B0")
            Me.columnp0_B1 = MyBase.Columns("p0_B1")
            Me.columnp0_B2 = MyBase.Columns("p0_B2")
            Me.columnp0_B3 = MyBase.Columns("p0_B3")
            Me.columnp0_B4 = MyBase.Columns("p0_B4")
            Me.columnp0_B5 = MyBase.Columns("p0_B5")
            Me.columnp0_B6 = MyBase.Columns("p0_B6")
            Me.columnp0_B7 = MyBase.Columns("p0_B7")
            Me.columnp0_B8 = MyBase.Columns("p0_B8")
            Me.columnp0_B9 = MyBase.Columns("p0_B9")
            Me.columnp0_B10 = MyBase.Columns("p0_B10")
            Me.columnp0_B11 = MyBase.Columns("p0_B11")
            Me.columnp0_B12 = MyBase.Columns("p0_B12")
            Me.columnp0_B13 = MyBase.Columns("p0_B13")
            Me.columnp0_B14 = MyBase.Columns("p0_B14")
            Me.columnp0_B15 = MyBase.Columns("p0_B15")
            Me.columnp0_B99 = MyBase.Columns("p0_B99")
            Me.columnp0_C99 = MyBase.Columns("p0_C99")
            Me.columnp0_D0 = MyBase.Columns("p0_D0")
            Me.columnp0_D1 = MyBase.Columns("p0_D1")
            Me.columnp0_D2 = MyBase.Columns("p0_D2")
            Me.columnp0_D3 = MyBase.Columns("p0_D3")
            Me.columnp0_D4 = MyBase.Columns("p0_D4")
            Me.columnp0_D5 = MyBase.Columns("p0_D5")
            Me.columnp0_D6 = MyBase.Columns("p0_D6")
            Me.columnp0_D7 = MyBase.Columns("p0_D7")
            Me.columnp0_D8 = MyBase.Columns("p0_D8")
            Me.columnp0_D99 = MyBase.Columns("p0_D99")
            Me.columnp1_A1 = MyBase.Columns("p1_A1")
            Me.columnp1_A2 = MyBase.Columns("p1_A2")
            Me.columnp1_A3 = MyBase.Columns("p1_A3")
            Me.columnp1_A4 = MyBase.Columns("p1_A4")
            Me.columnp1_A5 = MyBase.Columns("p1_A5")
            Me.columnp1_A6 = MyBase.Columns("p1_A6")
            Me.columnp1_A7 = MyBase.Columns("p1_A7")
            Me.columnp1_A8 = MyBase.Columns("p1_A8")
            Me.columnp1_A9 = MyBase.Columns("p1_A9")
            Me.columnp1_A10 = MyBase.Columns("p1_A10")
            Me.columnp1_A11 = MyBase.Columns("p1_A11")
            Me.columnp1_A12 = MyBase.Columns("p1_A12")
            Me.columnp1_A13 = MyBase.Columns("p1_A13")
            Me.columnp1_A14 = MyBase.Columns("p1_A14")
            Me.columnp1_A15 = MyBase.Columns("p1_A15")
            Me.columnp1_B1 = MyBase.Columns("p1_B1")
            Me.columnp1_B2 = MyBase.Columns("p1_B2")
            Me.columnp1_B3 = MyBase.Columns("p1_B3")
            Me.columnp1_B4 = MyBase.Columns("p1_B4")
            Me.columnp1_B5 = MyBase.Columns("p1_B5")
            Me.columnp1_B6 = MyBase.Columns("p1_B6")
            Me.columnp1_B7 = MyBase.Columns("p1_B7")
            Me.columnp1_B8 = MyBase.Columns("p1_B8")
            Me.columnp1_B9 = MyBase.Columns("p1_B9")
            Me.columnp1_B10 = MyBase.Columns("p1_B10")
            Me.columnp1_B11 = MyBase.Columns("p1_B11")
            Me.columnp1_B12 = MyBase.Columns("p1_B12")
            Me.columnp1_B13 = MyBase.Columns("p1_B13")
            Me.columnp1_B14 = MyBase.Columns("p1_B14")
            Me.columnp1_B15 = MyBase.Columns("p1_B15")
            Me.columnp1_D1 = MyBase.Columns("p1_D1")
            Me.columnp1_D2 = MyBase.Columns("p1_D2")
            Me.columnp1_D3 = MyBase.Columns("p1_D3")
            Me.columnp1_D4 = MyBase.Columns("p1_D4")
            Me.columnp1_D5 = MyBase.Columns("p1_D5")
            Me.columnp1_D6 = MyBase.Columns("p1_D6")
            Me.columnp1_D7 = MyBase.Columns("p1_D7")
            Me.columnp1_D8 = MyBase.Columns("p1_D8")
            Me.columnp2_A1 = MyBase.Columns("p2_A1")
            Me.columnp2_A2 = MyBase.Columns("p2_A2")
            Me.columnp2_A3 = MyBase.Columns("p2_A3")
            Me.columnp2_A4 = MyBase.Columns("p2_A4")
            Me.columnp2_A5 = MyBase.Columns("p2_A5")
            Me.columnp2_A6 = MyBase.Columns("p2_A6")
            Me.columnp2_A7 = MyBase.Columns("p2_A7")
            Me.columnp2_A8 = MyBase.Columns("p2_A8")
            Me.columnp2_A9 = MyBase.Columns("p2_A9")
            Me.columnp2_A10 = MyBase.Columns("p2_A10")
            Me.columnp2_A11 = MyBase.Columns("p2_A11")
            Me.columnp2_A12 = MyBase.Columns("p2_A12")
            Me.columnp2_A13 = MyBase.Columns("p2_A13")
            Me.columnp2_A14 = MyBase.Columns("p2_A14")
            Me.columnp2_A15 = MyBase.Columns("p2_A15")
            Me.columnp2_B1 = MyBase.Columns("p2_B1")
            Me.columnp2_B2 = MyBase.Columns("p2_B2")
            Me.columnp2_B3 = MyBase.Columns("p2_B3")
            Me.columnp2_B4 = MyBase.Columns("p2_B4")
            Me.columnp2_B5 = MyBase.Columns("p2_B5")
            Me.columnp2_B6 = MyBase.Columns("p2_B6")
            Me.columnp2_B7 = MyBase.Columns("p2_B7")
            Me.columnp2_B8 = MyBase.Columns("p2_B8")
            Me.columnp2_B9 = MyBase.Columns("p2_B9")
            Me.columnp2_B10 = MyBase.Columns("p2_B10")
            Me.columnp2_B11 = MyBase.Columns("p2_B11")
            Me.columnp2_B12 = MyBase.Columns("p2_B12")
            Me.columnp2_B13 = MyBase.Columns("p2_B13")
            Me.columnp2_B14 = MyBase.Columns("p2_B14")
            Me.columnp2_B15 = MyBase.Columns("p2_B15")
            Me.columnp2_D1 = MyBase.Columns("p2_D1")
            Me.columnp2_D2 = MyBase.Columns("p2_D2")
            Me.columnp2_D3 = MyBase.Columns("p2_D3")
            Me.columnp2_D4 = MyBase.Columns("p2_D4")
            Me.columnp2_D5 = MyBase.Columns("p2_D5")
            Me.columnp2_D6 = MyBase.Columns("p2_D6")
            Me.columnp2_D7 = MyBase.Columns("p2_D7")
            Me.columnp2_D8 = MyBase.Columns("p2_D8")
            Me.columnp1_naglowek = MyBase.Columns("p1_naglowek")
            Me.columnp2_naglowek = MyBase.Columns("p2_naglowek")
            Me.columnp1_A99 = MyBase.Columns("p1_A99")
            Me.columnp2_A99 = MyBase.Columns("p2_A99")
            Me.columnp1_B99 = MyBase.Columns("p1_B99")
            Me.columnp2_B99 = MyBase.Columns("p2_B99")
            Me.columnp1_D99 = MyBase.Columns("p1_D99")
            Me.columnp2_D99 = MyBase.Columns("p2_D99")
            Me.columnp1_C99 = MyBase.Columns("p1_C99")
            Me.columnp2_C99 = MyBase.Columns("p2_C99")
            Me.columnplacowka = MyBase.Columns("placowka")
        End Sub
        
    End Class
    
End Class
