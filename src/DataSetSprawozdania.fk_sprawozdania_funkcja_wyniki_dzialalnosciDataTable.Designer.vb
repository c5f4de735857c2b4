Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosciDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_wyniki_dzialalnosciRow)
        
        Private columnmiesiac As Global.System.Data.DataColumn
        
        Private columnrok As Global.System.Data.DataColumn
        
        Private columnp1_A1 As Global.System.Data.DataColumn
        
        Private columnp1_A2 As Global.System.Data.DataColumn
        
        Private columnp1_A3 As Global.System.Data.DataColumn
        
        Private columnp1_A4 As Global.System.Data.DataColumn
        
        Private columnp1_A5 As Global.System.Data.DataColumn
        
        Private columnp1_A6 As Global.System.Data.DataColumn
        
        Private columnp1_A7 As Global.System.Data.DataColumn
        
        Private columnp1_A8 As Global.System.Data.DataColumn
        
        Private columnp2_A1 As Global.System.Data.DataColumn
        
        Private columnp2_A2 As Global.System.Data.DataColumn
        
        Private columnp2_A3 As Global.System.Data.DataColumn
        
        Private columnp2_A4 As Global.System.Data.DataColumn
        
        Private columnp2_A5 As Global.System.Data.DataColumn
        
        Private columnp2_A6 As Global.System.Data.DataColumn
        
        Private columnp2_A7 As Global.System.Data.DataColumn
        
        Private columnp2_A8 As Global.System.Data.DataColumn
        
        Private columnp1_B1 As Global.System.Data.DataColumn
        
        Private columnp1_B2 As Global.System.Data.DataColumn
        
        Private columnp1_B3 As Global.System.Data.DataColumn
        
        Private columnp1_B4 As Global.System.Data.DataColumn
        
        Private columnp1_B6 As Global.System.Data.DataColumn
        
        Private columnp2_B1 As Global.System.Data.DataColumn
        
        Private columnp2_B2 As Global.System.Data.DataColumn
        
        Private columnp2_B3 As Global.System.Data.DataColumn
        
        Private columnp2_B4 As Global.System.Data.DataColumn
        
        Private columnp2_B6 As Global.System.Data.DataColumn
        
        Private columnp1_C1 As Global.System.Data.DataColumn
        
        Private columnp1_C2 As Global.System.Data.DataColumn
        
        Private columnp1_C3 As Global.System.Data.DataColumn
        
        Private columnp1_C4 As Global.System.Data.DataColumn
        
        Private columnp1_C5 As Global.System.Data.DataColumn
        
        Private columnp1_C6 As Global.System.Data.DataColumn
        
        Private columnp1_C7 As Global.System.Data.DataColumn
        
        Private columnp2_C1 As Global.System.Data.DataColumn
        
        Private columnp2_C2 As Global.System.Data.DataColumn
        
        Private columnp2_C3 As Global.System.Data.DataColumn
        
        Private columnp2_C4 As Global.System.Data.DataColumn
        
        Private columnp2_C5 As Global.System.Data.DataColumn
        
        Private columnp2_C6 As Global.System.Data.DataColumn
        
        Private columnp2_C7 As Global.System.Data.DataColumn
        
        Private columnp0_D0 As Global.System.Data.DataColumn
        
        Private columnp0_D1 As Global.System.Data.DataColumn
        
        Private columnp0_D2 As Global.System.Data.DataColumn
        
        Private columnp0_D3 As Global.System.Data.DataColumn
        
        Private columnp0_D4 As Global.System.Data.DataColumn
        
        Private columnp0_D5 As Global.System.Data.DataColumn
        
        Private columnp0_D6 As Global.System.Data.DataColumn
        
        Private columnp0_D7 As Global.System.Data.DataColumn
        
        Private columnp0_D8 As Global.System.Data.DataColumn
        
        Private columnp0_D9 As Global.System.Data.DataColumn
        
        Private columnp0_D10 As Global.System.Data.DataColumn
        
        Private columnp0_D11 As Global.System.Data.DataColumn
        
        Private columnp0_D12 As Global.System.Data.DataColumn
        
        Private columnp0_D13 As Global.System.Data.DataColumn
        
        Private columnp0_D14 As Global.System.Data.DataColumn
        
        Private columnp0_D15 As Global.System.Data.DataColumn
        
        Private columnp0_D16 As Global.System.Data.DataColumn
        
        Private columnp0_D17 As Global.System.Data.DataColumn
        
        Private columnp0_D18 As Global.System.Data.DataColumn
        
        Private columnp0_D19 As Global.System.Data.DataColumn
        
        Private columnp0_D20 As Global.System.Data.DataColumn
        
        Private columnp0_D21 As Global.System.Data.DataColumn
        
        Private columnp0_D22 As Global.System.Data.DataColumn
        
        Private columnp0_D23 As Global.System.Data.DataColumn
        
        Private columnp0_D24 As Global.System.Data.DataColumn
        
        Private columnp0_D25 As Global.System.Data.DataColumn
        
        Private columnp1_D1 As Global.System.Data.DataColumn
        
        Private columnp1_D2 As Global.System.Data.DataColumn
        
        Private columnp1_D3 As Global.System.Data.DataColumn
        
        Private columnp1_D4 As Global.System.Data.DataColumn
        
        Private columnp1_D5 As Global.System.Data.DataColumn
        
        Private columnp1_D6 As Global.System.Data.DataColumn
        
        Private columnp1_D7 As Global.System.Data.DataColumn
        
        Private columnp1_D8 As Global.System.Data.DataColumn
        
        Private columnp1_D9 As Global.System.Data.DataColumn
        
        Private columnp1_D10 As Global.System.Data.DataColumn
        
        Private columnp1_D11 As Global.System.Data.DataColumn
        
        Private columnp1_D12 As Global.System.Data.DataColumn
        
        Private columnp1_D13 As Global.System.Data.DataColumn
        
        Private columnp1_D14 As Global.System.Data.DataColumn
        
        Private columnp1_D15 As Global.System.Data.DataColumn
        
        Private columnp1_D16 As Global.System.Data.DataColumn
        
        Private columnp1_D17 As Global.System.Data.DataColumn
        
        Private columnp1_D18 As Global.System.Data.DataColumn
        
        Private columnp1_D19 As Global.System.Data.DataColumn
        
        Private columnp1_D20 As Global.System.Data.DataColumn
        
        Private columnp1_D21 As Global.System.Data.DataColumn
        
        Private columnp1_D22 As Global.System.Data.DataColumn
        
        Private columnp1_D23 As Global.System.Data.DataColumn
        
        Private columnp1_D24 As Global.System.Data.DataColumn
        
        Private columnp1_D25 As Global.System.Data.DataColumn
        
        Private columnp2_D1 As Global.System.Data.DataColumn
        
        Private columnp2_D2 As Global.System.Data.DataColumn
        
        Private columnp2_D3 As Global.System.Data.DataColumn
        
        Private columnp2_D4 As Global.System.Data.DataColumn
        
        Private columnp2_D5 As Global.System.Data.DataColumn
        
        Private columnp2_D6 As Global.System.Data.DataColumn
        
        Private columnp2_D7 As Global.System.Data.DataColumn
        
        Private columnp2_D8 As Global.System.Data.DataColumn
        
        Private columnp2_D9 As Global.System.Data.DataColumn
        
        Private columnp2_D10 As Global.System.Data.DataColumn
        
        Private columnp2_D11 As Global.System.Data.DataColumn
        
        Private columnp2_D12 As Global.System.Data.DataColumn
        
        Private columnp2_D13 As Global.System.Data.DataColumn
        
        Private columnp2_D14 As Global.System.Data.DataColumn
        
        Private columnp2_D15 As Global.System.Data.DataColumn
        
        Private columnp2_D16 As Global.System.Data.DataColumn
        
        Private columnp2_D17 As Global.System.Data.DataColumn
        
        Private columnp2_D18 As Global.System.Data.DataColumn
        
        Private columnp2_D19 As Global.System.Data.DataColumn
        
        Private columnp2_D20 As Global.System.Data.DataColumn
        
        Private columnp2_D21 As Global.System.Data.DataColumn
        
        Private columnp2_D22 As Global.System.Data.DataColumn
        
        Private columnp2_D23 As Global.System.Data.DataColumn
        
        Private columnp2_D24 As Global.System.Data.DataColumn
        
        Private columnp2_D25 As Global.System.Data.DataColumn
        
        Private columnopis As Global.System.Data.DataColumn
        
        Private columnp0_naglowek As Global.System.Data.DataColumn
        
        Private columnp1_naglowek As Global.System.Data.DataColumn
        
        Private columnp2_naglowek As Global.System.Data.DataColumn
        
        Private columnp1_B5 As Global.System.Data.DataColumn
        
        Private columnp2_B5 As Global.System.Data.DataColumn
        
        Private columnp1_D99 As Global.System.Data.DataColumn
        
        Private columnp2_D99 As Global.System.Data.DataColumn
        
        Private columnp1_B7 As Global.System.Data.DataColumn
        
        Private columnp2_B7 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_sprawozdania_funkcja_wyniki_dzialalnosci"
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
        Public ReadOnly Property p1_A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_A8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_B3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_B4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_B6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_C7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_C7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_C7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_D25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_D1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_D2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_D3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_D4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_D4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_D5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_D6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_D6
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChanging As fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChanged As fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosciRowDeleting As fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_wyniki_dzialalnosciRowDeleted As fk_sprawozdania_funkcja_wyniki_dzialalnosciRowChangeEventHandler
        
    End Class
    
End Class
