Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fk_sprawozdania_bilansDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_bilansRow)
        
        Private columnp1_naglowek As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AI1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AI2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AI3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AI4 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII1a As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII1b As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII1c As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII1d As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII1e As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIII1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIII2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3a1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3a2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3a3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3a4 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3b1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3b2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3b3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3b4 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV4 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AV1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AV2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BI1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BI2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BI3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BI4 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BI5 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII1a1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII1a2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII1b As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII2a1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII2a2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII2b As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII2c As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII2d As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1a1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1a2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1a3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1a4 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1b1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1b2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1b3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1b4 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1c1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1c2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1c3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIV As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AI As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AII As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AIII As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AIV As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AV As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AVI As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AVII As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AVIII As Global.System.Data.DataColumn
        
        Private columnp1_Pas_AIX As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI1 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI2a As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI2b As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI3a As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI3b As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BII1 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BII2a As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BII2b As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BII2c As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BII2d As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII1a1 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII1a2 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII1b As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2a As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2b As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2c As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2d1 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2d2 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2e As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2f As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2g As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2h As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2i As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII3 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIV1 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIV2a As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIV2b As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3a As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3b As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII1a As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII2a As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1a As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1b As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1c As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII1a As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2d As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV3 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII1 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII1 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI2 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI3 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BII2 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII1 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII2 As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIV2 As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AI As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AII As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIII As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AIV As Global.System.Data.DataColumn
        
        Private columnp1_Akt_AV As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BI As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BII As Global.System.Data.DataColumn
        
        Private columnp1_Akt_BIII As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BI As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BII As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIII As Global.System.Data.DataColumn
        
        Private columnp1_Pas_BIV As Global.System.Data.DataColumn
        
        Private columnp1_Akt_A As Global.System.Data.DataColumn
        
        Private columnp1_Akt_B As Global.System.Data.DataColumn
        
        Private columnp1_Pas_A As Global.System.Data.DataColumn
        
        Private columnp1_Pas_B As Global.System.Data.DataColumn
        
        Private columnp1_Akt As Global.System.Data.DataColumn
        
        Private columnp1_Pas As Global.System.Data.DataColumn
        
        Private columnp1_Roznica As Global.System.Data.DataColumn
        
        Private columnp2_naglowek As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AI1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AI2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AI3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AI4 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII1a As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII1b As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII1c As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII1d As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII1e As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIII1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIII2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3a1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3a2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3a3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3a4 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3b1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3b2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3b3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3b4 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV4 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AV1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AV2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BI1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BI2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BI3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BI4 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BI5 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII1a1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII1a2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII1b As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII2a1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII2a2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII2b As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII2c As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII2d As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1a1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1a2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1a3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1a4 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1b1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1b2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1b3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1b4 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1c1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1c2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1c3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIV As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AI As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AII As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AIII As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AIV As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AV As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AVI As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AVII As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AVIII As Global.System.Data.DataColumn
        
        Private columnp2_Pas_AIX As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI1 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI2a As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI2b As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI3a As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI3b As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BII1 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BII2a As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BII2b As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BII2c As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BII2d As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII1a1 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII1a2 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII1b As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2a As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2b As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2c As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2d1 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2d2 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2e As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2f As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2g As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2h As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2i As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII3 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIV1 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIV2a As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIV2b As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3a As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3b As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII1a As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII2a As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1a As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1b As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1c As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII1a As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2d As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV3 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII1 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII1 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI2 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI3 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BII2 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII1 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII2 As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIV2 As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AI As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AII As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIII As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AIV As Global.System.Data.DataColumn
        
        Private columnp2_Akt_AV As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BI As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BII As Global.System.Data.DataColumn
        
        Private columnp2_Akt_BIII As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BI As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BII As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIII As Global.System.Data.DataColumn
        
        Private columnp2_Pas_BIV As Global.System.Data.DataColumn
        
        Private columnp2_Akt_A As Global.System.Data.DataColumn
        
        Private columnp2_Akt_B As Global.System.Data.DataColumn
        
        Private columnp2_Pas_A As Global.System.Data.DataColumn
        
        Private columnp2_Pas_B As Global.System.Data.DataColumn
        
        Private columnp2_Akt As Global.System.Data.DataColumn
        
        Private columnp2_Pas As Global.System.Data.DataColumn
        
        Private columnp2_Roznica As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_bilansRowChanging As fk_sprawozdania_bilansRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_bilansRowChanged As fk_sprawozdania_bilansRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_bilansRowDeleting As fk_sprawozdania_bilansRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_bilansRowDeleted As fk_sprawozdania_bilansRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_sprawozdania_bilans"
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
        Public ReadOnly Property p1_naglowekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_naglowek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AI4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AII1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AII1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AII1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AII1b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AII1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AII1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AII1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AII1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AII1eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AII1e
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AII2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AII2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AII3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AII3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIII1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIII1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIII2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIII2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3a1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3a2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3a3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3a3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3a4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3a4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3b1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3b1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3b2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3b2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3b3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3b3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV3b4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV3b4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AIV4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AIV4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_AV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_AV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BI4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BII1a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BII1a1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BII1a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BII1a2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BII1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BII1b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BII2a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BII2a1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_Akt_BII2a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Akt_BII2a2
            End Get
        End Property
        
    End Class
    
End Class
