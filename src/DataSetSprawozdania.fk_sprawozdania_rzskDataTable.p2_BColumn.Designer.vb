Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_rzskDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_rzskRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_H
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_K
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_sprawozdania_rzskRow
            Get
                Return CType(Me.Rows(index),fk_sprawozdania_rzskRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_sprawozdania_rzskRow(ByVal row As fk_sprawozdania_rzskRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_rzskRow( _
                    ByVal p1_naglowek As String,  _
                    ByVal p1_Aa As Decimal,  _
                    ByVal p1_A1 As Decimal,  _
                    ByVal p1_A2 As Decimal,  _
                    ByVal p1_Ba As Decimal,  _
                    ByVal p1_B1 As Decimal,  _
                    ByVal p1_B2 As Decimal,  _
                    ByVal p1_D As Decimal,  _
                    ByVal p1_E As Decimal,  _
                    ByVal p1_G1 As Decimal,  _
                    ByVal p1_G2 As Decimal,  _
                    ByVal p1_G3 As Decimal,  _
                    ByVal p1_H1 As Decimal,  _
                    ByVal p1_H2 As Decimal,  _
                    ByVal p1_H3 As Decimal,  _
                    ByVal p1_J1 As Decimal,  _
                    ByVal p1_J1a As Decimal,  _
                    ByVal p1_J2 As Decimal,  _
                    ByVal p1_J2a As Decimal,  _
                    ByVal p1_J3 As Decimal,  _
                    ByVal p1_J4 As Decimal,  _
                    ByVal p1_J5 As Decimal,  _
                    ByVal p1_K1 As Decimal,  _
                    ByVal p1_K1a As Decimal,  _
                    ByVal p1_K2 As Decimal,  _
                    ByVal p1_K3 As Decimal,  _
                    ByVal p1_K4 As Decimal,  _
                    ByVal p1_M1 As Decimal,  _
                    ByVal p1_M2 As Decimal,  _
                    ByVal p1_O As Decimal,  _
                    ByVal p1_P As Decimal,  _
                    ByVal p1_A As Decimal,  _
                    ByVal p1_B As Decimal,  _
                    ByVal p1_C As Decimal,  _
                    ByVal p1_F As Decimal,  _
                    ByVal p1_G As Decimal,  _
                    ByVal p1_H As Decimal,  _
                    ByVal p1_I As Decimal,  _
                    ByVal p1_J As Decimal,  _
                    ByVal p1_K As Decimal,  _
                    ByVal p1_M As Decimal,  _
                    ByVal p1_L As Decimal,  _
                    ByVal p1_N As Decimal,  _
                    ByVal p1_R As Decimal,  _
                    ByVal p2_naglowek As String,  _
                    ByVal p2_Aa As Decimal,  _
                    ByVal p2_A1 As Decimal,  _
                    ByVal p2_A2 As Decimal,  _
                    ByVal p2_Ba As Decimal,  _
                    ByVal p2_B1 As Decimal,  _
                    ByVal p2_B2 As Decimal,  _
                    ByVal p2_D As Decimal,  _
                    ByVal p2_E As Decimal,  _
                    ByVal p2_G1 As Decimal,  _
                    ByVal p2_G2 As Decimal,  _
                    ByVal p2_G3 As Decimal,  _
                    ByVal p2_H1 As Decimal,  _
                    ByVal p2_H2 As Decimal,  _
                    ByVal p2_H3 As Decimal,  _
                    ByVal p2_J1 As Decimal,  _
                    ByVal p2_J1a As Decimal,  _
                    ByVal p2_J2 As Decimal,  _
                    ByVal p2_J2a As Decimal,  _
                    ByVal p2_J3 As Decimal,  _
                    ByVal p2_J4 As Decimal,  _
                    ByVal p2_J5 As Decimal,  _
                    ByVal p2_K1 As Decimal,  _
                    ByVal p2_K1a As Decimal,  _
                    ByVal p2_K2 As Decimal,  _
                    ByVal p2_K3 As Decimal,  _
                    ByVal p2_K4 As Decimal,  _
                    ByVal p2_M1 As Decimal,  _
                    ByVal p2_M2 As Decimal,  _
                    ByVal p2_O As Decimal,  _
                    ByVal p2_P As Decimal,  _
                    ByVal p2_A As Decimal,  _
                    ByVal p2_B As Decimal,  _
                    ByVal p2_C As Decimal,  _
                    ByVal p2_F As Decimal,  _
                    ByVal p2_G As Decimal,  _
                    ByVal p2_H As Decimal,  _
                    ByVal p2_I As Decimal,  _
                    ByVal p2_J As Decimal,  _
                    ByVal p2_K As Decimal,  _
                    ByVal p2_M As Decimal,  _
                    ByVal p2_L As Decimal,  _
                    ByVal p2_N As Decimal,  _
                    ByVal p2_R As Decimal) As fk_sprawozdania_rzskRow
            Dim rowfk_sprawozdania_rzskRow As fk_sprawozdania_rzskRow = CType(Me.NewRow,fk_sprawozdania_rzskRow)
            Dim columnValuesArray() As Object = New Object() {p1_naglowek, p1_Aa, p1_A1, p1_A2, p1_Ba, p1_B1, p1_B2, p1_D, p1_E, p1_G1, p1_G2, p1_G3, p1_H1, p1_H2, p1_H3, p1_J1, p1_J1a, p1_J2, p1_J2a, p1_J3, p1_J4, p1_J5, p1_K1, p1_K1a, p1_K2, p1_K3, p1_K4, p1_M1, p1_M2, p1_O, p1_P, p1_A, p1_B, p1_C, p1_F, p1_G, p1_H, p1_I, p1_J, p1_K, p1_M, p1_L, p1_N, p1_R, p2_naglowek, p2_Aa, p2_A1, p2_A2, p2_Ba, p2_B1, p2_B2, p2_D, p2_E, p2_G1, p2_G2, p2_G3, p2_H1, p2_H2, p2_H3, p2_J1, p2_J1a, p2_J2, p2_J2a, p2_J3, p2_J4, p2_J5, p2_K1, p2_K1a, p2_K2, p2_K3, p2_K4, p2_M1, p2_M2, p2_O, p2_P, p2_A, p2_B, p2_C, p2_F, p2_G, p2_H, p2_I, p2_J, p2_K, p2_M, p2_L, p2_N, p2_R}
            rowfk_sprawozdania_rzskRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_rzskRow)
            Return rowfk_sprawozdania_rzskRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_rzskDataTable = CType(MyBase.Clone,fk_sprawozdania_rzskDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_rzskDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnp1_naglowek = MyBase.Columns("p1_naglowek")
            Me.columnp1_Aa = MyBase.Columns("p1_Aa")
            Me.columnp1_A1 = MyBase.Columns("p1_A1")
            Me.columnp1_A2 = MyBase.Columns("p1_A2")
            Me.columnp1_Ba = MyBase.Columns("p1_Ba")
            Me.columnp1_B1 = MyBase.Columns("p1_B1")
            Me.columnp1_B2 = MyBase.Columns("p1_B2")
            Me.columnp1_D = MyBase.Columns("p1_D")
            Me.columnp1_E = MyBase.Columns("p1_E")
            Me.columnp1_G1 = MyBase.Columns("p1_G1")
            Me.columnp1_G2 = MyBase.Columns("p1_G2")
            Me.columnp1_G3 = MyBase.Columns("p1_G3")
            Me.columnp1_H1 = MyBase.Columns("p1_H1")
            Me.columnp1_H2 = MyBase.Columns("p1_H2")
            Me.columnp1_H3 = MyBase.Columns("p1_H3")
            Me.columnp1_J1 = MyBase.Columns("p1_J1")
            Me.columnp1_J1a = MyBase.Columns("p1_J1a")
            Me.columnp1_J2 = MyBase.Columns("p1_J2")
            Me.columnp1_J2a = MyBase.Columns("p1_J2a")
            Me.columnp1_J3 = MyBase.Columns("p1_J3")
            Me.columnp1_J4 = MyBase.Columns("p1_J4")
            Me.columnp1_J5 = MyBase.Columns("p1_J5")
            Me.columnp1_K1 = MyBase.Columns("p1_K1")
            Me.columnp1_K1a = MyBase.Columns("p1_K1a")
            Me.columnp1_K2 = MyBase.Columns("p1_K2")
            Me.columnp1_K3 = MyBase.Columns("p1_K3")
            Me.columnp1_K4 = MyBase.Columns("p1_K4")
            Me.columnp1_M1 = MyBase.Columns("p1_M1")
            Me.columnp1_M2 = MyBase.Columns("p1_M2")
            Me.columnp1_O = MyBase.Columns("p1_O")
            Me.columnp1_P = MyBase.Columns("p1_P")
            Me.columnp1_A = MyBase.Columns("p1_A")
            Me.columnp1_B = MyBase.Columns("p1_B")
            Me.columnp1_C = MyBase.Columns("p1_C")
            Me.columnp1_F = MyBase.Columns("p1_F")
            Me.columnp1_G = MyBase.Columns("p1_G")
            Me.columnp1_H = MyBase.Columns("p1_H")
            Me.columnp1_I = MyBase.Columns("p1_I")
            Me.columnp1_J = MyBase.Columns("p1_J")
            Me.columnp1_K = MyBase.Columns("p1_K")
            Me.columnp1_M = MyBase.Columns("p1_M")
            Me.columnp1_L = MyBase.Columns("p1_L")
            Me.columnp1_N = MyBase.Columns("p1_N")
            Me.columnp1_R = MyBase.Columns("p1_R")
            Me.columnp2_naglowek = MyBase.Columns("p2_naglowek")
            Me.columnp2_Aa = MyBase.Columns("p2_Aa")
            Me.columnp2_A1 = MyBase.Columns("p2_A1")
            Me.columnp2_A2 = MyBase.Columns("p2_A2")
            Me.columnp2_Ba = MyBase.Columns("p2_Ba")
            Me.columnp2_B1 = MyBase.Columns("p2_B1")
            Me.columnp2_B2 = MyBase.Columns("p2_B2")
            Me.columnp2_D = MyBase.Columns("p2_D")
            Me.columnp2_E = MyBase.Columns("p2_E")
            Me.columnp2_G1 = MyBase.Columns("p2_G1")
            Me.columnp2_G2 = MyBase.Columns("p2_G2")
            Me.columnp2_G3 = MyBase.Columns("p2_G3")
            Me.columnp2_H1 = MyBase.Columns("p2_H1")
            Me.columnp2_H2 = MyBase.Columns("p2_H2")
            Me.columnp2_H3 = MyBase.Columns("p2_H3")
            Me.columnp2_J1 = MyBase.Columns("p2_J1")
            Me.columnp2_J1a = MyBase.Columns("p2_J1a")
            Me.columnp2_J2 = MyBase.Columns("p2_J2")
            Me.columnp2_J2a = MyBase.Columns("p2_J2a")
            Me.columnp2_J3 = MyBase.Columns("p2_J3")
            Me.columnp2_J4 = MyBase.Columns("p2_J4")
            Me.columnp2_J5 = MyBase.Columns("p2_J5")
            Me.columnp2_K1 = MyBase.Columns("p2_K1")
            Me.columnp2_K1a = MyBase.Columns("p2_K1a")
            Me.columnp2_K2 = MyBase.Columns("p2_K2")
            Me.columnp2_K3 = MyBase.Columns("p2_K3")
            Me.columnp2_K4 = MyBase.Columns("p2_K4")
            Me.columnp2_M1 = MyBase.Columns("p2_M1")
            Me.columnp2_M2 = MyBase.Columns("p2_M2")
            Me.columnp2_O = MyBase.Columns("p2_O")
            Me.columnp2_P = MyBase.Columns("p2_P")
            Me.columnp2_A = MyBase.Columns("p2_A")
            Me.columnp2_B = MyBase.Columns("p2_B")
            Me.columnp2_C = MyBase.Columns("p2_C")
            Me.columnp2_F = MyBase.Columns("p2_F")
            Me.columnp2_G = MyBase.Columns("p2_G")
            Me.columnp2_H = MyBase.Columns("p2_H")
            Me.columnp2_I = MyBase.Columns("p2_I")
            Me.columnp2_J = MyBase.Columns("p2_J")
            Me.columnp2_K = MyBase.Columns("p2_K")
            Me.columnp2_M = MyBase.Columns("p2_M")
            Me.columnp2_L = MyBase.Columns("p2_L")
            Me.columnp2_N = MyBase.Columns("p2_N")
            Me.columnp2_R = MyBase.Columns("p2_R")
        End Sub
        
    End Class
    
End Class
