Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetSprawozdania = New DataSetSprawozdania()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fk_sprawozdania_rzskDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_rzskRow)
        
        Private columnp1_naglowek As Global.System.Data.DataColumn
        
        Private columnp1_Aa As Global.System.Data.DataColumn
        
        Private columnp1_A1 As Global.System.Data.DataColumn
        
        Private columnp1_A2 As Global.System.Data.DataColumn
        
        Private columnp1_Ba As Global.System.Data.DataColumn
        
        Private columnp1_B1 As Global.System.Data.DataColumn
        
        Private columnp1_B2 As Global.System.Data.DataColumn
        
        Private columnp1_D As Global.System.Data.DataColumn
        
        Private columnp1_E As Global.System.Data.DataColumn
        
        Private columnp1_G1 As Global.System.Data.DataColumn
        
        Private columnp1_G2 As Global.System.Data.DataColumn
        
        Private columnp1_G3 As Global.System.Data.DataColumn
        
        Private columnp1_H1 As Global.System.Data.DataColumn
        
        Private columnp1_H2 As Global.System.Data.DataColumn
        
        Private columnp1_H3 As Global.System.Data.DataColumn
        
        Private columnp1_J1 As Global.System.Data.DataColumn
        
        Private columnp1_J1a As Global.System.Data.DataColumn
        
        Private columnp1_J2 As Global.System.Data.DataColumn
        
        Private columnp1_J2a As Global.System.Data.DataColumn
        
        Private columnp1_J3 As Global.System.Data.DataColumn
        
        Private columnp1_J4 As Global.System.Data.DataColumn
        
        Private columnp1_J5 As Global.System.Data.DataColumn
        
        Private columnp1_K1 As Global.System.Data.DataColumn
        
        Private columnp1_K1a As Global.System.Data.DataColumn
        
        Private columnp1_K2 As Global.System.Data.DataColumn
        
        Private columnp1_K3 As Global.System.Data.DataColumn
        
        Private columnp1_K4 As Global.System.Data.DataColumn
        
        Private columnp1_M1 As Global.System.Data.DataColumn
        
        Private columnp1_M2 As Global.System.Data.DataColumn
        
        Private columnp1_O As Global.System.Data.DataColumn
        
        Private columnp1_P As Global.System.Data.DataColumn
        
        Private columnp1_A As Global.System.Data.DataColumn
        
        Private columnp1_B As Global.System.Data.DataColumn
        
        Private columnp1_C As Global.System.Data.DataColumn
        
        Private columnp1_F As Global.System.Data.DataColumn
        
        Private columnp1_G As Global.System.Data.DataColumn
        
        Private columnp1_H As Global.System.Data.DataColumn
        
        Private columnp1_I As Global.System.Data.DataColumn
        
        Private columnp1_J As Global.System.Data.DataColumn
        
        Private columnp1_K As Global.System.Data.DataColumn
        
        Private columnp1_M As Global.System.Data.DataColumn
        
        Private columnp1_L As Global.System.Data.DataColumn
        
        Private columnp1_N As Global.System.Data.DataColumn
        
        Private columnp1_R As Global.System.Data.DataColumn
        
        Private columnp2_naglowek As Global.System.Data.DataColumn
        
        Private columnp2_Aa As Global.System.Data.DataColumn
        
        Private columnp2_A1 As Global.System.Data.DataColumn
        
        Private columnp2_A2 As Global.System.Data.DataColumn
        
        Private columnp2_Ba As Global.System.Data.DataColumn
        
        Private columnp2_B1 As Global.System.Data.DataColumn
        
        Private columnp2_B2 As Global.System.Data.DataColumn
        
        Private columnp2_D As Global.System.Data.DataColumn
        
        Private columnp2_E As Global.System.Data.DataColumn
        
        Private columnp2_G1 As Global.System.Data.DataColumn
        
        Private columnp2_G2 As Global.System.Data.DataColumn
        
        Private columnp2_G3 As Global.System.Data.DataColumn
        
        Private columnp2_H1 As Global.System.Data.DataColumn
        
        Private columnp2_H2 As Global.System.Data.DataColumn
        
        Private columnp2_H3 As Global.System.Data.DataColumn
        
        Private columnp2_J1 As Global.System.Data.DataColumn
        
        Private columnp2_J1a As Global.System.Data.DataColumn
        
        Private columnp2_J2 As Global.System.Data.DataColumn
        
        Private columnp2_J2a As Global.System.Data.DataColumn
        
        Private columnp2_J3 As Global.System.Data.DataColumn
        
        Private columnp2_J4 As Global.System.Data.DataColumn
        
        Private columnp2_J5 As Global.System.Data.DataColumn
        
        Private columnp2_K1 As Global.System.Data.DataColumn
        
        Private columnp2_K1a As Global.System.Data.DataColumn
        
        Private columnp2_K2 As Global.System.Data.DataColumn
        
        Private columnp2_K3 As Global.System.Data.DataColumn
        
        Private columnp2_K4 As Global.System.Data.DataColumn
        
        Private columnp2_M1 As Global.System.Data.DataColumn
        
        Private columnp2_M2 As Global.System.Data.DataColumn
        
        Private columnp2_O As Global.System.Data.DataColumn
        
        Private columnp2_P As Global.System.Data.DataColumn
        
        Private columnp2_A As Global.System.Data.DataColumn
        
        Private columnp2_B As Global.System.Data.DataColumn
        
        Private columnp2_C As Global.System.Data.DataColumn
        
        Private columnp2_F As Global.System.Data.DataColumn
        
        Private columnp2_G As Global.System.Data.DataColumn
        
        Private columnp2_H As Global.System.Data.DataColumn
        
        Private columnp2_I As Global.System.Data.DataColumn
        
        Private columnp2_J As Global.System.Data.DataColumn
        
        Private columnp2_K As Global.System.Data.DataColumn
        
        Private columnp2_M As Global.System.Data.DataColumn
        
        Private columnp2_L As Global.System.Data.DataColumn
        
        Private columnp2_N As Global.System.Data.DataColumn
        
        Private columnp2_R As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_sprawozdania_rzsk"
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
        Public ReadOnly Property p1_AaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Aa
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
        Public ReadOnly Property p1_BaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_Ba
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
        Public ReadOnly Property p1_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_G1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_G2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_G3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_H1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_H1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_H2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_H2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_H3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_H3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_J1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_J1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_J2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_J2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_J3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_J4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_J5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_K1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_K1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_K1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_K1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_K2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_K2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_K3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_K3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_K4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_K4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_M1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_M2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_O
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_H
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_K
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_naglowekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_naglowek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_AaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Aa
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
        Public ReadOnly Property p2_BaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_Ba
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
        Public ReadOnly Property p2_G1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G1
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
        Public ReadOnly Property p2_G3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_G3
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
        Public ReadOnly Property p2_J1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_J1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J1a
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
        Public ReadOnly Property p2_J2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_J3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_J4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_J5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_J5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_K1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_K1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_K1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_K1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_K2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_K2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_K3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_K3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_K4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_K4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_M1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_M2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_O
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_A
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzskRowChanging As fk_sprawozdania_rzskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzskRowChanged As fk_sprawozdania_rzskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzskRowDeleting As fk_sprawozdania_rzskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzskRowDeleted As fk_sprawozdania_rzskRowChangeEventHandler
        
    End Class
    
End Class
