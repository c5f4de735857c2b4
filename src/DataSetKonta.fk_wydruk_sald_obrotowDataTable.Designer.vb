Option Strict Off
Option Explicit On

Partial Public Class DataSetKonta
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fk_wydruk_sald_obrotowDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_wydruk_sald_obrotowRow)
        
        Private columnk1wn As Global.System.Data.DataColumn
        
        Private columnk1ma As Global.System.Data.DataColumn
        
        Private columnk2wn As Global.System.Data.DataColumn
        
        Private columnk2ma As Global.System.Data.DataColumn
        
        Private columnk3wn As Global.System.Data.DataColumn
        
        Private columnk3ma As Global.System.Data.DataColumn
        
        Private columnkonto As Global.System.Data.DataColumn
        
        Private columnnazwa As Global.System.Data.DataColumn
        
        Private columnpoziom As Global.System.Data.DataColumn
        
        Private columngrupowanie1 As Global.System.Data.DataColumn
        
        Private columngrupowanie2 As Global.System.Data.DataColumn
        
        Private columnkolejnosc As Global.System.Data.DataColumn
        
        Private columnkonto_syntetyczne As Global.System.Data.DataColumn
        
        Private columnukryte As Global.System.Data.DataColumn
        
        Private columnnazwa_konta_syntetycznego As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_wydruk_sald_obrotow"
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
        Public ReadOnly Property k1wnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk1wn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k1maColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk1ma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k2wnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2wn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k2maColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2ma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k3wnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk3wn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property k3maColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk3ma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property poziomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpoziom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grupowanie1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupowanie1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grupowanie2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupowanie2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolejnoscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkolejnosc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property konto_syntetyczneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkonto_syntetyczne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ukryteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnukryte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nazwa_konta_syntetycznegoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnazwa_konta_syntetycznego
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As fk_wydruk_sald_obrotowRow
            Get
                Return CType(Me.Rows(index),fk_wydruk_sald_obrotowRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_sald_obrotowRowChanging As fk_wydruk_sald_obrotowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_sald_obrotowRowChanged As fk_wydruk_sald_obrotowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_sald_obrotowRowDeleting As fk_wydruk_sald_obrotowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_wydruk_sald_obrotowRowDeleted As fk_wydruk_sald_obrotowRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addfk_wydruk_sald_obrotowRow(ByVal row As fk_wydruk_sald_obrotowRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_wydruk_sald_obrotowRow( _
                    ByVal k1wn As Decimal,  _
                    ByVal k1ma As Decimal,  _
                    ByVal k2wn As Decimal,  _
                    ByVal k2ma As Decimal,  _
                    ByVal k3wn As Decimal,  _
                    ByVal k3ma As Decimal,  _
                    ByVal konto As String,  _
                    ByVal nazwa As String,  _
                    ByVal poziom As Integer,  _
                    ByVal grupowanie1 As String,  _
                    ByVal grupowanie2 As String,  _
                    ByVal kolejnosc As String,  _
                    ByVal konto_syntetyczne As String,  _
                    ByVal ukryte As Integer,  _
                    ByVal nazwa_konta_syntetycznego As String) As fk_wydruk_sald_obrotowRow
            Dim rowfk_wydruk_sald_obrotowRow As fk_wydruk_sald_obrotowRow = CType(Me.NewRow,fk_wydruk_sald_obrotowRow)
            Dim columnValuesArray() As Object = New Object() {k1wn, k1ma, k2wn, k2ma, k3wn, k3ma, konto, nazwa, poziom, grupowanie1, grupowanie2, kolejnosc, konto_syntetyczne, ukryte, nazwa_konta_syntetycznego}
            rowfk_wydruk_sald_obrotowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_wydruk_sald_obrotowRow)
            Return rowfk_wydruk_sald_obrotowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_wydruk_sald_obrotowDataTable = CType(MyBase.Clone,fk_wydruk_sald_obrotowDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_wydruk_sald_obrotowDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnk1wn = MyBase.Columns("k1wn")
            Me.columnk1ma = MyBase.Columns("k1ma")
            Me.columnk2wn = MyBase.Columns("k2wn")
            Me.columnk2ma = MyBase.Columns("k2ma")
            Me.columnk3wn = MyBase.Columns("k3wn")
            Me.columnk3ma = MyBase.Columns("k3ma")
            Me.columnkonto = MyBase.Columns("konto")
            Me.columnnazwa = MyBase.Columns("nazwa")
            Me.columnpoziom = MyBase.Columns("poziom")
            Me.columngrupowanie1 = MyBase.Columns("grupowanie1")
            Me.columngrupowanie2 = MyBase.Columns("grupowanie2")
            Me.columnkolejnosc = MyBase.Columns("kolejnosc")
            Me.columnkonto_syntetyczne = MyBase.Columns("konto_syntetyczne")
            Me.columnukryte = MyBase.Columns("ukryte")
            Me.columnnazwa_konta_syntetycznego = MyBase.Columns("nazwa_konta_syntetycznego")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnk1wn = New Global.System.Data.DataColumn("k1wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1wn)
            Me.columnk1ma = New Global.System.Data.DataColumn("k1ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1ma)
            Me.columnk2wn = New Global.System.Data.DataColumn("k2wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2wn)
            Me.columnk2ma = New Global.System.Data.DataColumn("k2ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2ma)
            Me.columnk3wn = New Global.System.Data.DataColumn("k3wn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3wn)
            Me.columnk3ma = New Global.System.Data.DataColumn("k3ma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3ma)
            Me.columnkonto = New Global.System.Data.DataColumn("konto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto)
            Me.columnnazwa = New Global.System.Data.DataColumn("nazwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa)
            Me.columnpoziom = New Global.System.Data.DataColumn("poziom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoziom)
            Me.columngrupowanie1 = New Global.System.Data.DataColumn("grupowanie1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupowanie1)
            Me.columngrupowanie2 = New Global.System.Data.DataColumn("grupowanie2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupowanie2)
            Me.columnkolejnosc = New Global.System.Data.DataColumn("kolejnosc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkolejnosc)
            Me.columnkonto_syntetyczne = New Global.System.Data.DataColumn("konto_syntetyczne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkonto_syntetyczne)
            Me.columnukryte = New Global.System.Data.DataColumn("ukryte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnukryte)
            Me.columnnazwa_konta_syntetycznego = New Global.System.Data.DataColumn("nazwa_konta_syntetycznego", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnazwa_konta_syntetycznego)
            Me.columnk1wn.AllowDBNull = false
            Me.columnk1ma.AllowDBNull = false
            Me.columnk2wn.ReadOnly = true
            Me.columnk2ma.ReadOnly = true
            Me.columnk3wn.ReadOnly = true
            Me.columnk3ma.ReadOnly = true
            Me.columnkonto.AllowDBNull = false
            Me.columnkonto.MaxLength = 15
            Me.columnnazwa.ReadOnly = true
            Me.columnnazwa.MaxLength = 70
            Me.columnpoziom.ReadOnly = true
            Me.columngrupowanie1.ReadOnly = true
            Me.columngrupowanie1.MaxLength = 18
            Me.columngrupowanie2.ReadOnly = true
            Me.columngrupowanie2.MaxLength = 18
            Me.columnkolejnosc.AllowDBNull = false
            Me.columnkolejnosc.MaxLength = 15
            Me.columnkonto_syntetyczne.ReadOnly = true
            Me.columnkonto_syntetyczne.MaxLength = 3
            Me.columnukryte.ReadOnly = true
            Me.columnnazwa_konta_syntetycznego.ReadOnly = true
            Me.columnnazwa_konta_syntetycznego.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newfk_wydruk_sald_obrotowRow() As fk_wydruk_sald_obrotowRow
            Return CType(Me.NewRow,fk_wydruk_sald_obrotowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fk_wydruk_sald_obrotowRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fk_wydruk_sald_obrotowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fk_wydruk_sald_obrotowRowChanged(Me, New fk_wydruk_sald_obrotowRowChangeEvent(CType(e.Row,fk_wydruk_sald_obrotowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fk_wydruk_sald_obrotowRowChanging(Me, New fk_wydruk_sald_obrotowRowChangeEvent(CType(e.Row,fk_wydruk_sald_obrotowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fk_wydruk_sald_obrotowRowDeleted(Me, New fk_wydruk_sald_obrotowRowChangeEvent(CType(e.Row,fk_wydruk_sald_obrotowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fk_wydruk_sald_obrotowRowDeleting(Me, New fk_wydruk_sald_obrotowRowChangeEvent(CType(e.Row,fk_wydruk_sald_obrotowRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removefk_wydruk_sald_obrotowRow(ByVal row As fk_wydruk_sald_obrotowRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
