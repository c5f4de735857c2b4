Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1DataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1Row)
        
        Private columnmiesiac As Global.System.Data.DataColumn
        
        Private columnrok As Global.System.Data.DataColumn
        
        Private columnp0_A0 As Global.System.Data.DataColumn
        
        Private columnp0_A1 As Global.System.Data.DataColumn
        
        Private columnp0_A2 As Global.System.Data.DataColumn
        
        Private columnp0_A3 As Global.System.Data.DataColumn
        
        Private columnp0_A4 As Global.System.Data.DataColumn
        
        Private columnp0_A5 As Global.System.Data.DataColumn
        
        Private columnp0_A6 As Global.System.Data.DataColumn
        
        Private columnp0_A7 As Global.System.Data.DataColumn
        
        Private columnp0_A8 As Global.System.Data.DataColumn
        
        Private columnp0_A9 As Global.System.Data.DataColumn
        
        Private columnp0_A10 As Global.System.Data.DataColumn
        
        Private columnp0_A11 As Global.System.Data.DataColumn
        
        Private columnp0_A12 As Global.System.Data.DataColumn
        
        Private columnp0_A13 As Global.System.Data.DataColumn
        
        Private columnp0_A14 As Global.System.Data.DataColumn
        
        Private columnp0_A15 As Global.System.Data.DataColumn
        
        Private columnp0_A99 As Global.System.Data.DataColumn
        
        Private columnp0_B0 As Global.System.Data.DataColumn
        
        Private columnp0_B1 As Global.System.Data.DataColumn
        
        Private columnp0_B2 As Global.System.Data.DataColumn
        
        Private columnp0_B3 As Global.System.Data.DataColumn
        
        Private columnp0_B4 As Global.System.Data.DataColumn
        
        Private columnp0_B5 As Global.System.Data.DataColumn
        
        Private columnp0_B6 As Global.System.Data.DataColumn
        
        Private columnp0_B7 As Global.System.Data.DataColumn
        
        Private columnp0_B8 As Global.System.Data.DataColumn
        
        Private columnp0_B9 As Global.System.Data.DataColumn
        
        Private columnp0_B10 As Global.System.Data.DataColumn
        
        Private columnp0_B11 As Global.System.Data.DataColumn
        
        Private columnp0_B12 As Global.System.Data.DataColumn
        
        Private columnp0_B13 As Global.System.Data.DataColumn
        
        Private columnp0_B14 As Global.System.Data.DataColumn
        
        Private columnp0_B15 As Global.System.Data.DataColumn
        
        Private columnp0_B99 As Global.System.Data.DataColumn
        
        Private columnp0_C99 As Global.System.Data.DataColumn
        
        Private columnp0_D0 As Global.System.Data.DataColumn
        
        Private columnp0_D1 As Global.System.Data.DataColumn
        
        Private columnp0_D2 As Global.System.Data.DataColumn
        
        Private columnp0_D3 As Global.System.Data.DataColumn
        
        Private columnp0_D4 As Global.System.Data.DataColumn
        
        Private columnp0_D5 As Global.System.Data.DataColumn
        
        Private columnp0_D6 As Global.System.Data.DataColumn
        
        Private columnp0_D7 As Global.System.Data.DataColumn
        
        Private columnp0_D8 As Global.System.Data.DataColumn
        
        Private columnp0_D99 As Global.System.Data.DataColumn
        
        Private columnp1_A1 As Global.System.Data.DataColumn
        
        Private columnp1_A2 As Global.System.Data.DataColumn
        
        Private columnp1_A3 As Global.System.Data.DataColumn
        
        Private columnp1_A4 As Global.System.Data.DataColumn
        
        Private columnp1_A5 As Global.System.Data.DataColumn
        
        Private columnp1_A6 As Global.System.Data.DataColumn
        
        Private columnp1_A7 As Global.System.Data.DataColumn
        
        Private columnp1_A8 As Global.System.Data.DataColumn
        
        Private columnp1_A9 As Global.System.Data.DataColumn
        
        Private columnp1_A10 As Global.System.Data.DataColumn
        
        Private columnp1_A11 As Global.System.Data.DataColumn
        
        Private columnp1_A12 As Global.System.Data.DataColumn
        
        Private columnp1_A13 As Global.System.Data.DataColumn
        
        Private columnp1_A14 As Global.System.Data.DataColumn
        
        Private columnp1_A15 As Global.System.Data.DataColumn
        
        Private columnp1_B1 As Global.System.Data.DataColumn
        
        Private columnp1_B2 As Global.System.Data.DataColumn
        
        Private columnp1_B3 As Global.System.Data.DataColumn
        
        Private columnp1_B4 As Global.System.Data.DataColumn
        
        Private columnp1_B5 As Global.System.Data.DataColumn
        
        Private columnp1_B6 As Global.System.Data.DataColumn
        
        Private columnp1_B7 As Global.System.Data.DataColumn
        
        Private columnp1_B8 As Global.System.Data.DataColumn
        
        Private columnp1_B9 As Global.System.Data.DataColumn
        
        Private columnp1_B10 As Global.System.Data.DataColumn
        
        Private columnp1_B11 As Global.System.Data.DataColumn
        
        Private columnp1_B12 As Global.System.Data.DataColumn
        
        Private columnp1_B13 As Global.System.Data.DataColumn
        
        Private columnp1_B14 As Global.System.Data.DataColumn
        
        Private columnp1_B15 As Global.System.Data.DataColumn
        
        Private columnp1_D1 As Global.System.Data.DataColumn
        
        Private columnp1_D2 As Global.System.Data.DataColumn
        
        Private columnp1_D3 As Global.System.Data.DataColumn
        
        Private columnp1_D4 As Global.System.Data.DataColumn
        
        Private columnp1_D5 As Global.System.Data.DataColumn
        
        Private columnp1_D6 As Global.System.Data.DataColumn
        
        Private columnp1_D7 As Global.System.Data.DataColumn
        
        Private columnp1_D8 As Global.System.Data.DataColumn
        
        Private columnp2_A1 As Global.System.Data.DataColumn
        
        Private columnp2_A2 As Global.System.Data.DataColumn
        
        Private columnp2_A3 As Global.System.Data.DataColumn
        
        Private columnp2_A4 As Global.System.Data.DataColumn
        
        Private columnp2_A5 As Global.System.Data.DataColumn
        
        Private columnp2_A6 As Global.System.Data.DataColumn
        
        Private columnp2_A7 As Global.System.Data.DataColumn
        
        Private columnp2_A8 As Global.System.Data.DataColumn
        
        Private columnp2_A9 As Global.System.Data.DataColumn
        
        Private columnp2_A10 As Global.System.Data.DataColumn
        
        Private columnp2_A11 As Global.System.Data.DataColumn
        
        Private columnp2_A12 As Global.System.Data.DataColumn
        
        Private columnp2_A13 As Global.System.Data.DataColumn
        
        Private columnp2_A14 As Global.System.Data.DataColumn
        
        Private columnp2_A15 As Global.System.Data.DataColumn
        
        Private columnp2_B1 As Global.System.Data.DataColumn
        
        Private columnp2_B2 As Global.System.Data.DataColumn
        
        Private columnp2_B3 As Global.System.Data.DataColumn
        
        Private columnp2_B4 As Global.System.Data.DataColumn
        
        Private columnp2_B5 As Global.System.Data.DataColumn
        
        Private columnp2_B6 As Global.System.Data.DataColumn
        
        Private columnp2_B7 As Global.System.Data.DataColumn
        
        Private columnp2_B8 As Global.System.Data.DataColumn
        
        Private columnp2_B9 As Global.System.Data.DataColumn
        
        Private columnp2_B10 As Global.System.Data.DataColumn
        
        Private columnp2_B11 As Global.System.Data.DataColumn
        
        Private columnp2_B12 As Global.System.Data.DataColumn
        
        Private columnp2_B13 As Global.System.Data.DataColumn
        
        Private columnp2_B14 As Global.System.Data.DataColumn
        
        Private columnp2_B15 As Global.System.Data.DataColumn
        
        Private columnp2_D1 As Global.System.Data.DataColumn
        
        Private columnp2_D2 As Global.System.Data.DataColumn
        
        Private columnp2_D3 As Global.System.Data.DataColumn
        
        Private columnp2_D4 As Global.System.Data.DataColumn
        
        Private columnp2_D5 As Global.System.Data.DataColumn
        
        Private columnp2_D6 As Global.System.Data.DataColumn
        
        Private columnp2_D7 As Global.System.Data.DataColumn
        
        Private columnp2_D8 As Global.System.Data.DataColumn
        
        Private columnp1_naglowek As Global.System.Data.DataColumn
        
        Private columnp2_naglowek As Global.System.Data.DataColumn
        
        Private columnp1_A99 As Global.System.Data.DataColumn
        
        Private columnp2_A99 As Global.System.Data.DataColumn
        
        Private columnp1_B99 As Global.System.Data.DataColumn
        
        Private columnp2_B99 As Global.System.Data.DataColumn
        
        Private columnp1_D99 As Global.System.Data.DataColumn
        
        Private columnp2_D99 As Global.System.Data.DataColumn
        
        Private columnp1_C99 As Global.System.Data.DataColumn
        
        Private columnp2_C99 As Global.System.Data.DataColumn
        
        Private columnplacowka As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChanging As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChanged As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowDeleting As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowDeleted As fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_sprawozdania_funkcja_sprawozdanie_pomocnicze1"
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
        Public ReadOnly Property p0_A0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_A99Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_A99
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_B99Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_B99
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p0_C99Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_C99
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
        Public ReadOnly Property p0_D99Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp0_D99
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
        Public ReadOnly Property p1_A9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_A15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A15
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
        Public ReadOnly Property p1_B5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B5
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
        Public ReadOnly Property p1_B7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_B11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B11
            End Get
        End Property
        
    End Class
    
End Class
