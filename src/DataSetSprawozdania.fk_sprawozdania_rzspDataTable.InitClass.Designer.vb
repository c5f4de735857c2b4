Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_rzspDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_rzspRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnp1_naglowek = New Global.System.Data.DataColumn("p1_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_naglowek)
            Me.columnp1_Aa = New Global.System.Data.DataColumn("p1_Aa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_Aa)
            Me.columnp1_A1 = New Global.System.Data.DataColumn("p1_A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A1)
            Me.columnp1_A2 = New Global.System.Data.DataColumn("p1_A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A2)
            Me.columnp1_A3 = New Global.System.Data.DataColumn("p1_A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A3)
            Me.columnp1_A4 = New Global.System.Data.DataColumn("p1_A4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A4)
            Me.columnp1_B1 = New Global.System.Data.DataColumn("p1_B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B1)
            Me.columnp1_B2 = New Global.System.Data.DataColumn("p1_B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B2)
            Me.columnp1_B3 = New Global.System.Data.DataColumn("p1_B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B3)
            Me.columnp1_B4 = New Global.System.Data.DataColumn("p1_B4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B4)
            Me.columnp1_B4a = New Global.System.Data.DataColumn("p1_B4a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B4a)
            Me.columnp1_B5 = New Global.System.Data.DataColumn("p1_B5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B5)
            Me.columnp1_B6 = New Global.System.Data.DataColumn("p1_B6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B6)
            Me.columnp1_B7 = New Global.System.Data.DataColumn("p1_B7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B7)
            Me.columnp1_B8 = New Global.System.Data.DataColumn("p1_B8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B8)
            Me.columnp1_D1 = New Global.System.Data.DataColumn("p1_D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D1)
            Me.columnp1_D2 = New Global.System.Data.DataColumn("p1_D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D2)
            Me.columnp1_D3 = New Global.System.Data.DataColumn("p1_D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D3)
            Me.columnp1_E1 = New Global.System.Data.DataColumn("p1_E1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_E1)
            Me.columnp1_E2 = New Global.System.Data.DataColumn("p1_E2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_E2)
            Me.columnp1_E3 = New Global.System.Data.DataColumn("p1_E3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_E3)
            Me.columnp1_G1 = New Global.System.Data.DataColumn("p1_G1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G1)
            Me.columnp1_G1a = New Global.System.Data.DataColumn("p1_G1a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G1a)
            Me.columnp1_G2 = New Global.System.Data.DataColumn("p1_G2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G2)
            Me.columnp1_G2a = New Global.System.Data.DataColumn("p1_G2a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G2a)
            Me.columnp1_G3 = New Global.System.Data.DataColumn("p1_G3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G3)
            Me.columnp1_G4 = New Global.System.Data.DataColumn("p1_G4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G4)
            Me.columnp1_G5 = New Global.System.Data.DataColumn("p1_G5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G5)
            Me.columnp1_H1 = New Global.System.Data.DataColumn("p1_H1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_H1)
            Me.columnp1_H1a = New Global.System.Data.DataColumn("p1_H1a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_H1a)
            Me.columnp1_H2 = New Global.System.Data.DataColumn("p1_H2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_H2)
            Me.columnp1_H3 = New Global.System.Data.DataColumn("p1_H3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_H3)
            Me.columnp1_H4 = New Global.System.Data.DataColumn("p1_H4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_H4)
            Me.columnp1_J1 = New Global.System.Data.DataColumn("p1_J1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_J1)
            Me.columnp1_J2 = New Global.System.Data.DataColumn("p1_J2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_J2)
            Me.columnp1_L = New Global.System.Data.DataColumn("p1_L", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_L)
            Me.columnp1_M = New Global.System.Data.DataColumn("p1_M", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_M)
            Me.columnp1_A = New Global.System.Data.DataColumn("p1_A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_A)
            Me.columnp1_B = New Global.System.Data.DataColumn("p1_B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_B)
            Me.columnp1_D = New Global.System.Data.DataColumn("p1_D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_D)
            Me.columnp1_E = New Global.System.Data.DataColumn("p1_E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_E)
            Me.columnp1_G = New Global.System.Data.DataColumn("p1_G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_G)
            Me.columnp1_H = New Global.System.Data.DataColumn("p1_H", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_H)
            Me.columnp1_J = New Global.System.Data.DataColumn("p1_J", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_J)
            Me.columnp1_C = New Global.System.Data.DataColumn("p1_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_C)
            Me.columnp1_F = New Global.System.Data.DataColumn("p1_F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_F)
            Me.columnp1_I = New Global.System.Data.DataColumn("p1_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_I)
            Me.columnp1_K = New Global.System.Data.DataColumn("p1_K", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_K)
            Me.columnp1_N = New Global.System.Data.DataColumn("p1_N", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_N)
            Me.columnp2_naglowek = New Global.System.Data.DataColumn("p2_naglowek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_naglowek)
            Me.columnp2_Aa = New Global.System.Data.DataColumn("p2_Aa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_Aa)
            Me.columnp2_A1 = New Global.System.Data.DataColumn("p2_A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A1)
            Me.columnp2_A2 = New Global.System.Data.DataColumn("p2_A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A2)
            Me.columnp2_A3 = New Global.System.Data.DataColumn("p2_A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A3)
            Me.columnp2_A4 = New Global.System.Data.DataColumn("p2_A4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A4)
            Me.columnp2_B1 = New Global.System.Data.DataColumn("p2_B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B1)
            Me.columnp2_B2 = New Global.System.Data.DataColumn("p2_B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B2)
            Me.columnp2_B3 = New Global.System.Data.DataColumn("p2_B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B3)
            Me.columnp2_B4 = New Global.System.Data.DataColumn("p2_B4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B4)
            Me.columnp2_B4a = New Global.System.Data.DataColumn("p2_B4a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B4a)
            Me.columnp2_B5 = New Global.System.Data.DataColumn("p2_B5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B5)
            Me.columnp2_B6 = New Global.System.Data.DataColumn("p2_B6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B6)
            Me.columnp2_B7 = New Global.System.Data.DataColumn("p2_B7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B7)
            Me.columnp2_B8 = New Global.System.Data.DataColumn("p2_B8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B8)
            Me.columnp2_D1 = New Global.System.Data.DataColumn("p2_D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D1)
            Me.columnp2_D2 = New Global.System.Data.DataColumn("p2_D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D2)
            Me.columnp2_D3 = New Global.System.Data.DataColumn("p2_D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D3)
            Me.columnp2_E1 = New Global.System.Data.DataColumn("p2_E1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_E1)
            Me.columnp2_E2 = New Global.System.Data.DataColumn("p2_E2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_E2)
            Me.columnp2_E3 = New Global.System.Data.DataColumn("p2_E3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_E3)
            Me.columnp2_G1 = New Global.System.Data.DataColumn("p2_G1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G1)
            Me.columnp2_G1a = New Global.System.Data.DataColumn("p2_G1a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G1a)
            Me.columnp2_G2 = New Global.System.Data.DataColumn("p2_G2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G2)
            Me.columnp2_G2a = New Global.System.Data.DataColumn("p2_G2a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G2a)
            Me.columnp2_G3 = New Global.System.Data.DataColumn("p2_G3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G3)
            Me.columnp2_G4 = New Global.System.Data.DataColumn("p2_G4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G4)
            Me.columnp2_G5 = New Global.System.Data.DataColumn("p2_G5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G5)
            Me.columnp2_H1 = New Global.System.Data.DataColumn("p2_H1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_H1)
            Me.columnp2_H1a = New Global.System.Data.DataColumn("p2_H1a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_H1a)
            Me.columnp2_H2 = New Global.System.Data.DataColumn("p2_H2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_H2)
            Me.columnp2_H3 = New Global.System.Data.DataColumn("p2_H3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_H3)
            Me.columnp2_H4 = New Global.System.Data.DataColumn("p2_H4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_H4)
            Me.columnp2_J1 = New Global.System.Data.DataColumn("p2_J1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_J1)
            Me.columnp2_J2 = New Global.System.Data.DataColumn("p2_J2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_J2)
            Me.columnp2_L = New Global.System.Data.DataColumn("p2_L", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_L)
            Me.columnp2_M = New Global.System.Data.DataColumn("p2_M", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_M)
            Me.columnp2_A = New Global.System.Data.DataColumn("p2_A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_A)
            Me.columnp2_B = New Global.System.Data.DataColumn("p2_B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_B)
            Me.columnp2_D = New Global.System.Data.DataColumn("p2_D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_D)
            Me.columnp2_E = New Global.System.Data.DataColumn("p2_E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_E)
            Me.columnp2_G = New Global.System.Data.DataColumn("p2_G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_G)
            Me.columnp2_H = New Global.System.Data.DataColumn("p2_H", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_H)
            Me.columnp2_J = New Global.System.Data.DataColumn("p2_J", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_J)
            Me.columnp2_C = New Global.System.Data.DataColumn("p2_C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_C)
            Me.columnp2_F = New Global.System.Data.DataColumn("p2_F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_F)
            Me.columnp2_I = New Global.System.Data.DataColumn("p2_I", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_I)
            Me.columnp2_K = New Global.System.Data.DataColumn("p2_K", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_K)
            Me.columnp2_N = New Global.System.Data.DataColumn("p2_N", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_N)
            Me.columnp1_naglowek.MaxLength = 43
            Me.columnp1_I.ReadOnly = true
            Me.columnp1_K.ReadOnly = true
            Me.columnp1_N.ReadOnly = true
            Me.columnp2_naglowek.MaxLength = 44
            Me.columnp2_I.ReadOnly = true
            Me.columnp2_K.ReadOnly = true
            Me.columnp2_N.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_rzspRow() As fk_sprawozdania_rzspRow
            Return CType(Me.NewRow,fk_sprawozdania_rzspRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_rzspRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_rzspRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_sprawozdania_rzspRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_rzspRowChanged(Me, New fk_sprawozdania_rzspRowChangeEvent(CType(e.Row,fk_sprawozdania_rzspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fk_sprawozdania_rzspRowChangingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_rzspRowChanging(Me, New fk_sprawozdania_rzspRowChangeEvent(CType(e.Row,fk_sprawozdania_rzspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fk_sprawozdania_rzspRowDeletedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_rzspRowDeleted(Me, New fk_sprawozdania_rzspRowChangeEvent(CType(e.Row,fk_sprawozdania_rzspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fk_sprawozdania_rzspRowDeletingEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_rzspRowDeleting(Me, New fk_sprawozdania_rzspRowChangeEvent(CType(e.Row,fk_sprawozdania_rzspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_sprawozdania_rzspRow(ByVal row As fk_sprawozdania_rzspRow)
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
            attribute2.FixedValue = "fk_sprawozdania_rzspDataTable"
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
    
End Class
