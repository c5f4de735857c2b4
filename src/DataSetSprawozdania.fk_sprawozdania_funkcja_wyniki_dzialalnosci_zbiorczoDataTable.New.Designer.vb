Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
        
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
        Public ReadOnly Property id_wierszColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_wiersz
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
        Public ReadOnly Property miesiacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiesiac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property naglowek7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaglowek7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolumna7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolumna7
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow
            Get
                Return CType(Me.Rows(index),fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow(ByVal row As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow( _
                    ByVal rok As Integer,  _
                    ByVal miesiac As Integer,  _
                    ByVal naglowek0 As String,  _
                    ByVal naglowek1 As String,  _
                    ByVal naglowek2 As String,  _
                    ByVal naglowek3 As String,  _
                    ByVal naglowek4 As String,  _
                    ByVal naglowek5 As String,  _
                    ByVal naglowek6 As String,  _
                    ByVal kolumna0 As String,  _
                    ByVal kolumna1 As Decimal,  _
                    ByVal kolumna2 As Decimal,  _
                    ByVal kolumna3 As Decimal,  _
                    ByVal kolumna4 As Decimal,  _
                    ByVal kolumna5 As Decimal,  _
                    ByVal kolumna6 As Decimal,  _
                    ByVal naglowek7 As String,  _
                    ByVal kolumna7 As Decimal) As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow
            Dim rowfk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow = CType(Me.NewRow,fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, rok, miesiac, naglowek0, naglowek1, naglowek2, naglowek3, naglowek4, naglowek5, naglowek6, kolumna0, kolumna1, kolumna2, kolumna3, kolumna4, kolumna5, kolumna6, naglowek7, kolumna7}
            rowfk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
            Return rowfk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_wiersz(ByVal id_wiersz As Integer) As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow
            Return CType(Me.Rows.Find(New Object() {id_wiersz}),fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable = CType(MyBase.Clone,fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_wiersz = MyBase.Columns("id_wiersz")
            Me.columnrok = MyBase.Columns("rok")
            Me.columnmiesiac = MyBase.Columns("miesiac")
            Me.columnnaglowek0 = MyBase.Columns("naglowek0")
            Me.columnnaglowek1 = MyBase.Columns("naglowek1")
            Me.columnnaglowek2 = MyBase.Columns("naglowek2")
            Me.columnnaglowek3 = MyBase.Columns("naglowek3")
            Me.columnnaglowek4 = MyBase.Columns("naglowek4")
            Me.columnnaglowek5 = MyBase.Columns("naglowek5")
            Me.columnnaglowek6 = MyBase.Columns("naglowek6")
            Me.columnkolumna0 = MyBase.Columns("kolumna0")
            Me.columnkolumna1 = MyBase.Columns("kolumna1")
            Me.columnkolumna2 = MyBase.Columns("kolumna2")
            Me.columnkolumna3 = MyBase.Columns("kolumna3")
            Me.columnkolumna4 = MyBase.Columns("kolumna4")
            Me.columnkolumna5 = MyBase.Columns("kolumna5")
            Me.columnkolumna6 = MyBase.Columns("kolumna6")
            Me.columnnaglowek7 = MyBase.Columns("naglowek7")
            Me.columnkolumna7 = MyBase.Columns("kolumna7")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_wiersz = New Global.System.Data.DataColumn("id_wiersz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_wiersz)
            Me.columnrok = New Global.System.Data.DataColumn("rok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrok)
            Me.columnmiesiac = New Global.System.Data.DataColumn("miesiac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiesiac)
            Me.columnnaglowek0 = New Global.System.Data.DataColumn("naglowek0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek0)
            Me.columnnaglowek1 = New Global.System.Data.DataColumn("naglowek1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek1)
            Me.columnnaglowek2 = New Global.System.Data.DataColumn("naglowek2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek2)
            Me.columnnaglowek3 = New Global.System.Data.DataColumn("naglowek3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek3)
            Me.columnnaglowek4 = New Global.System.Data.DataColumn("naglowek4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek4)
            Me.columnnaglowek5 = New Global.System.Data.DataColumn("naglowek5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek5)
            Me.columnnaglowek6 = New Global.System.Data.DataColumn("naglowek6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek6)
            Me.columnkolumna0 = New Global.System.Data.DataColumn("kolumna0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna0)
            Me.columnkolumna1 = New Global.System.Data.DataColumn("kolumna1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna1)
            Me.columnkolumna2 = New Global.System.Data.DataColumn("kolumna2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna2)
            Me.columnkolumna3 = New Global.System.Data.DataColumn("kolumna3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna3)
            Me.columnkolumna4 = New Global.System.Data.DataColumn("kolumna4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna4)
            Me.columnkolumna5 = New Global.System.Data.DataColumn("kolumna5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna5)
            Me.columnkolumna6 = New Global.System.Data.DataColumn("kolumna6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna6)
            Me.columnnaglowek7 = New Global.System.Data.DataColumn("naglowek7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaglowek7)
            Me.columnkolumna7 = New Global.System.Data.DataColumn("kolumna7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolumna7)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_wiersz}, true))
            Me.columnid_wiersz.AutoIncrement = true
            Me.columnid_wiersz.AllowDBNull = false
            Me.columnid_wiersz.ReadOnly = true
            Me.columnid_wiersz.Unique = true
            Me.columnnaglowek0.MaxLength = 50
            Me.columnnaglowek1.MaxLength = 50
            Me.columnnaglowek2.MaxLength = 50
            Me.columnnaglowek3.MaxLength = 50
            Me.columnnaglowek4.MaxLength = 50
            Me.columnnaglowek5.MaxLength = 50
            Me.columnnaglowek6.MaxLength = 50
            Me.columnkolumna0.MaxLength = 100
            Me.columnnaglowek7.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow() As fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow
            Return CType(Me.NewRow,fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangedEvent) Is Nothing) Then
                RaiseEvent fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChanged(Me, New fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRowChangeEvent(CType(e.Row,fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
