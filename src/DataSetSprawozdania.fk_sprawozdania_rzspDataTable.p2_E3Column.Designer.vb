Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_rzspDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_rzspRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_E3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_E3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_G1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_G1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_G2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_G2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_G3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_G4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_G5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_H1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_H1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_H1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_H1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_H2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_H2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_H3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_H3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_H4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_H4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_J1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_J2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J2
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
        Public ReadOnly Property p2_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_E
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
        Public ReadOnly Property p2_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J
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
        Public ReadOnly Property p2_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_I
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
        Public ReadOnly Property p2_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_sprawozdania_rzspRow
            Get
                Return CType(Me.Rows(index),fk_sprawozdania_rzspRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_sprawozdania_rzspRow(ByVal row As fk_sprawozdania_rzspRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_rzspRow( _
                    ByVal p1_naglowek As String,  _
                    ByVal p1_Aa As Decimal,  _
                    ByVal p1_A1 As Decimal,  _
                    ByVal p1_A2 As Decimal,  _
                    ByVal p1_A3 As Decimal,  _
                    ByVal p1_A4 As Decimal,  _
                    ByVal p1_B1 As Decimal,  _
                    ByVal p1_B2 As Decimal,  _
                    ByVal p1_B3 As Decimal,  _
                    ByVal p1_B4 As Decimal,  _
                    ByVal p1_B4a As Decimal,  _
                    ByVal p1_B5 As Decimal,  _
                    ByVal p1_B6 As Decimal,  _
                    ByVal p1_B7 As Decimal,  _
                    ByVal p1_B8 As Decimal,  _
                    ByVal p1_D1 As Decimal,  _
                    ByVal p1_D2 As Decimal,  _
                    ByVal p1_D3 As Decimal,  _
                    ByVal p1_E1 As Decimal,  _
                    ByVal p1_E2 As Decimal,  _
                    ByVal p1_E3 As Decimal,  _
                    ByVal p1_G1 As Decimal,  _
                    ByVal p1_G1a As Decimal,  _
                    ByVal p1_G2 As Decimal,  _
                    ByVal p1_G2a As Decimal,  _
                    ByVal p1_G3 As Decimal,  _
                    ByVal p1_G4 As Decimal,  _
                    ByVal p1_G5 As Decimal,  _
                    ByVal p1_H1 As Decimal,  _
                    ByVal p1_H1a As Decimal,  _
                    ByVal p1_H2 As Decimal,  _
                    ByVal p1_H3 As Decimal,  _
                    ByVal p1_H4 As Decimal,  _
                    ByVal p1_J1 As Decimal,  _
                    ByVal p1_J2 As Decimal,  _
                    ByVal p1_L As Decimal,  _
                    ByVal p1_M As Decimal,  _
                    ByVal p1_A As Decimal,  _
                    ByVal p1_B As Decimal,  _
                    ByVal p1_D As Decimal,  _
                    ByVal p1_E As Decimal,  _
                    ByVal p1_G As Decimal,  _
                    ByVal p1_H As Decimal,  _
                    ByVal p1_J As Decimal,  _
                    ByVal p1_C As Decimal,  _
                    ByVal p1_F As Decimal,  _
                    ByVal p1_I As Decimal,  _
                    ByVal p1_K As Decimal,  _
                    ByVal p1_N As Decimal,  _
                    ByVal p2_naglowek As String,  _
                    ByVal p2_Aa As Decimal,  _
                    ByVal p2_A1 As Decimal,  _
                    ByVal p2_A2 As Decimal,  _
                    ByVal p2_A3 As Decimal,  _
                    ByVal p2_A4 As Decimal,  _
                    ByVal p2_B1 As Decimal,  _
                    ByVal p2_B2 As Decimal,  _
                    ByVal p2_B3 As Decimal,  _
                    ByVal p2_B4 As Decimal,  _
                    ByVal p2_B4a As Decimal,  _
                    ByVal p2_B5 As Decimal,  _
                    ByVal p2_B6 As Decimal,  _
                    ByVal p2_B7 As Decimal,  _
                    ByVal p2_B8 As Decimal,  _
                    ByVal p2_D1 As Decimal,  _
                    ByVal p2_D2 As Decimal,  _
                    ByVal p2_D3 As Decimal,  _
                    ByVal p2_E1 As Decimal,  _
                    ByVal p2_E2 As Decimal,  _
                    ByVal p2_E3 As Decimal,  _
                    ByVal p2_G1 As Decimal,  _
                    ByVal p2_G1a As Decimal,  _
                    ByVal p2_G2 As Decimal,  _
                    ByVal p2_G2a As Decimal,  _
                    ByVal p2_G3 As Decimal,  _
                    ByVal p2_G4 As Decimal,  _
                    ByVal p2_G5 As Decimal,  _
                    ByVal p2_H1 As Decimal,  _
                    ByVal p2_H1a As Decimal,  _
                    ByVal p2_H2 As Decimal,  _
                    ByVal p2_H3 As Decimal,  _
                    ByVal p2_H4 As Decimal,  _
                    ByVal p2_J1 As Decimal,  _
                    ByVal p2_J2 As Decimal,  _
                    ByVal p2_L As Decimal,  _
                    ByVal p2_M As Decimal,  _
                    ByVal p2_A As Decimal,  _
                    ByVal p2_B As Decimal,  _
                    ByVal p2_D As Decimal,  _
                    ByVal p2_E As Decimal,  _
                    ByVal p2_G As Decimal,  _
                    ByVal p2_H As Decimal,  _
                    ByVal p2_J As Decimal,  _
                    ByVal p2_C As Decimal,  _
                    ByVal p2_F As Decimal,  _
                    ByVal p2_I As Decimal,  _
                    ByVal p2_K As Decimal,  _
                    ByVal p2_N As Decimal) As fk_sprawozdania_rzspRow
            Dim rowfk_sprawozdania_rzspRow As fk_sprawozdania_rzspRow = CType(Me.NewRow,fk_sprawozdania_rzspRow)
            Dim columnValuesArray() As Object = New Object() {p1_naglowek, p1_Aa, p1_A1, p1_A2, p1_A3, p1_A4, p1_B1, p1_B2, p1_B3, p1_B4, p1_B4a, p1_B5, p1_B6, p1_B7, p1_B8, p1_D1, p1_D2, p1_D3, p1_E1, p1_E2, p1_E3, p1_G1, p1_G1a, p1_G2, p1_G2a, p1_G3, p1_G4, p1_G5, p1_H1, p1_H1a, p1_H2, p1_H3, p1_H4, p1_J1, p1_J2, p1_L, p1_M, p1_A, p1_B, p1_D, p1_E, p1_G, p1_H, p1_J, p1_C, p1_F, p1_I, p1_K, p1_N, p2_naglowek, p2_Aa, p2_A1, p2_A2, p2_A3, p2_A4, p2_B1, p2_B2, p2_B3, p2_B4, p2_B4a, p2_B5, p2_B6, p2_B7, p2_B8, p2_D1, p2_D2, p2_D3, p2_E1, p2_E2, p2_E3, p2_G1, p2_G1a, p2_G2, p2_G2a, p2_G3, p2_G4, p2_G5, p2_H1, p2_H1a, p2_H2, p2_H3, p2_H4, p2_J1, p2_J2, p2_L, p2_M, p2_A, p2_B, p2_D, p2_E, p2_G, p2_H, p2_J, p2_C, p2_F, p2_I, p2_K, p2_N}
            rowfk_sprawozdania_rzspRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_rzspRow)
            Return rowfk_sprawozdania_rzspRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_rzspDataTable = CType(MyBase.Clone,fk_sprawozdania_rzspDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_rzspDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnp1_naglowek = MyBase.Columns("p1_naglowek")
            Me.columnp1_Aa = MyBase.Columns("p1_Aa")
            Me.columnp1_A1 = MyBase.Columns("p1_A1")
            Me.columnp1_A2 = MyBase.Columns("p1_A2")
            Me.columnp1_A3 = MyBase.Columns("p1_A3")
            Me.columnp1_A4 = MyBase.Columns("p1_A4")
            Me.columnp1_B1 = MyBase.Columns("p1_B1")
            Me.columnp1_B2 = MyBase.Columns("p1_B2")
            Me.columnp1_B3 = MyBase.Columns("p1_B3")
            Me.columnp1_B4 = MyBase.Columns("p1_B4")
            Me.columnp1_B4a = MyBase.Columns("p1_B4a")
            Me.columnp1_B5 = MyBase.Columns("p1_B5")
            Me.columnp1_B6 = MyBase.Columns("p1_B6")
            Me.columnp1_B7 = MyBase.Columns("p1_B7")
            Me.columnp1_B8 = MyBase.Columns("p1_B8")
            Me.columnp1_D1 = MyBase.Columns("p1_D1")
            Me.columnp1_D2 = MyBase.Columns("p1_D2")
            Me.columnp1_D3 = MyBase.Columns("p1_D3")
            Me.columnp1_E1 = MyBase.Columns("p1_E1")
            Me.columnp1_E2 = MyBase.Columns("p1_E2")
            Me.columnp1_E3 = MyBase.Columns("p1_E3")
            Me.columnp1_G1 = MyBase.Columns("p1_G1")
            Me.columnp1_G1a = MyBase.Columns("p1_G1a")
            Me.columnp1_G2 = MyBase.Columns("p1_G2")
            Me.columnp1_G2a = MyBase.Columns("p1_G2a")
            Me.columnp1_G3 = MyBase.Columns("p1_G3")
            Me.columnp1_G4 = MyBase.Columns("p1_G4")
            Me.columnp1_G5 = MyBase.Columns("p1_G5")
            Me.columnp1_H1 = MyBase.Columns("p1_H1")
            Me.columnp1_H1a = MyBase.Columns("p1_H1a")
            Me.columnp1_H2 = MyBase.Columns("p1_H2")
            Me.columnp1_H3 = MyBase.Columns("p1_H3")
            Me.columnp1_H4 = MyBase.Columns("p1_H4")
            Me.columnp1_J1 = MyBase.Columns("p1_J1")
            Me.columnp1_J2 = MyBase.Columns("p1_J2")
            Me.columnp1_L = MyBase.Columns("p1_L")
            Me.columnp1_M = MyBase.Columns("p1_M")
            Me.columnp1_A = MyBase.Columns("p1_A")
            Me.columnp1_B = MyBase.Columns("p1_B")
            Me.columnp1_D = MyBase.Columns("p1_D")
            Me.columnp1_E = MyBase.Columns("p1_E")
            Me.columnp1_G = MyBase.Columns("p1_G")
            Me.columnp1_H = MyBase.Columns("p1_H")
            Me.columnp1_J = MyBase.Columns("p1_J")
            Me.columnp1_C = MyBase.Columns("p1_C")
            Me.columnp1_F = MyBase.Columns("p1_F")
            Me.columnp1_I = MyBase.Columns("p1_I")
            Me.columnp1_K = MyBase.Columns("p1_K")
            Me.columnp1_N = MyBase.Columns("p1_N")
            Me.columnp2_naglowek = MyBase.Columns("p2_naglowek")
            Me.columnp2_Aa = MyBase.Columns("p2_Aa")
            Me.columnp2_A1 = MyBase.Columns("p2_A1")
            Me.columnp2_A2 = MyBase.Columns("p2_A2")
            Me.columnp2_A3 = MyBase.Columns("p2_A3")
            Me.columnp2_A4 = MyBase.Columns("p2_A4")
            Me.columnp2_B1 = MyBase.Columns("p2_B1")
            Me.columnp2_B2 = MyBase.Columns("p2_B2")
            Me.columnp2_B3 = MyBase.Columns("p2_B3")
            Me.columnp2_B4 = MyBase.Columns("p2_B4")
            Me.columnp2_B4a = MyBase.Columns("p2_B4a")
            Me.columnp2_B5 = MyBase.Columns("p2_B5")
            Me.columnp2_B6 = MyBase.Columns("p2_B6")
            Me.columnp2_B7 = MyBase.Columns("p2_B7")
            Me.columnp2_B8 = MyBase.Columns("p2_B8")
            Me.columnp2_D1 = MyBase.Columns("p2_D1")
            Me.columnp2_D2 = MyBase.Columns("p2_D2")
            Me.columnp2_D3 = MyBase.Columns("p2_D3")
            Me.columnp2_E1 = MyBase.Columns("p2_E1")
            Me.columnp2_E2 = MyBase.Columns("p2_E2")
            Me.columnp2_E3 = MyBase.Columns("p2_E3")
            Me.columnp2_G1 = MyBase.Columns("p2_G1")
            Me.columnp2_G1a = MyBase.Columns("p2_G1a")
            Me.columnp2_G2 = MyBase.Columns("p2_G2")
            Me.columnp2_G2a = MyBase.Columns("p2_G2a")
            Me.columnp2_G3 = MyBase.Columns("p2_G3")
            Me.columnp2_G4 = MyBase.Columns("p2_G4")
            Me.columnp2_G5 = MyBase.Columns("p2_G5")
            Me.columnp2_H1 = MyBase.Columns("p2_H1")
            Me.columnp2_H1a = MyBase.Columns("p2_H1a")
            Me.columnp2_H2 = MyBase.Columns("p2_H2")
            Me.columnp2_H3 = MyBase.Columns("p2_H3")
            Me.columnp2_H4 = MyBase.Columns("p2_H4")
            Me.columnp2_J1 = MyBase.Columns("p2_J1")
            Me.columnp2_J2 = MyBase.Columns("p2_J2")
            Me.columnp2_L = MyBase.Columns("p2_L")
            Me.columnp2_M = MyBase.Columns("p2_M")
            Me.columnp2_A = MyBase.Columns("p2_A")
            Me.columnp2_B = MyBase.Columns("p2_B")
            Me.columnp2_D = MyBase.Columns("p2_D")
            Me.columnp2_E = MyBase.Columns("p2_E")
            Me.columnp2_G = MyBase.Columns("p2_G")
            Me.columnp2_H = MyBase.Columns("p2_H")
            Me.columnp2_J = MyBase.Columns("p2_J")
            Me.columnp2_C = MyBase.Columns("p2_C")
            Me.columnp2_F = MyBase.Columns("p2_F")
            Me.columnp2_I = MyBase.Columns("p2_I")
            Me.columnp2_K = MyBase.Columns("p2_K")
            Me.columnp2_N = MyBase.Columns("p2_N")
        End Sub
        
    End Class
    
End Class
