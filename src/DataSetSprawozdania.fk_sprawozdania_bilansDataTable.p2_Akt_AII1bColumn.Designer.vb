Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet

    Partial Public Class fk_sprawozdania_bilansDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_bilansRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AII1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AII1b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AII1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AII1c
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AII1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AII1d
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AII1eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AII1e
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AII2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AII2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AII3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AII3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIII1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIII1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIII2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIII2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3a1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3a2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3a3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3a3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3a4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3a4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3b1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3b1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3b2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3b2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3b3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3b3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3b4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3b4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AV1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AV2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BI1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BI2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BI3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BI4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BI5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII1a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII1a1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII1a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII1a2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII1b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII2a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII2a1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII2a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII2a2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII2b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII2cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII2c
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII2d
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1a1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1a2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1a3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1a3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1a4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1a4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1b1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1b1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1b2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1b2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1b3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1b3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1b4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1b4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1c1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1c2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1c3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AIII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AVIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AVI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AVIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AVII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AVIIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AVIII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_AIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_AIX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BI1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BI2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BI2a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BI2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BI2b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BI3aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BI3a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BI3bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BI3b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BII1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BII1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BII2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BII2a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BII2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BII2b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BII2cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BII2c
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BII2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BII2d
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII1a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII1a1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII1a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII1a2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII1b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2c
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2d1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2d1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2d2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2d2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2e
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2fColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2f
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2g
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2hColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2h
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2i
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIV1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIV2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIV2a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIV2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIV2b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII1a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII2a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1b
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BIII1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BIII1c
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII1a
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Pas_BIII2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Pas_BIII2d
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AII1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AII1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_AIV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_AIV3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property p2_Akt_BII2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Akt_BII2
            End Get
        End Property
    End Class

End Class
