Option Strict Off
Option Explicit On

Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_znakDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_znakRow)
        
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
            attribute2.FixedValue = "fk_znakDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fk_sprawozdania_rzspDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_rzspRow)
        
        Private columnp1_naglowek As Global.System.Data.DataColumn
        
        Private columnp1_Aa As Global.System.Data.DataColumn
        
        Private columnp1_A1 As Global.System.Data.DataColumn
        
        Private columnp1_A2 As Global.System.Data.DataColumn
        
        Private columnp1_A3 As Global.System.Data.DataColumn
        
        Private columnp1_A4 As Global.System.Data.DataColumn
        
        Private columnp1_B1 As Global.System.Data.DataColumn
        
        Private columnp1_B2 As Global.System.Data.DataColumn
        
        Private columnp1_B3 As Global.System.Data.DataColumn
        
        Private columnp1_B4 As Global.System.Data.DataColumn
        
        Private columnp1_B4a As Global.System.Data.DataColumn
        
        Private columnp1_B5 As Global.System.Data.DataColumn
        
        Private columnp1_B6 As Global.System.Data.DataColumn
        
        Private columnp1_B7 As Global.System.Data.DataColumn
        
        Private columnp1_B8 As Global.System.Data.DataColumn
        
        Private columnp1_D1 As Global.System.Data.DataColumn
        
        Private columnp1_D2 As Global.System.Data.DataColumn
        
        Private columnp1_D3 As Global.System.Data.DataColumn
        
        Private columnp1_E1 As Global.System.Data.DataColumn
        
        Private columnp1_E2 As Global.System.Data.DataColumn
        
        Private columnp1_E3 As Global.System.Data.DataColumn
        
        Private columnp1_G1 As Global.System.Data.DataColumn
        
        Private columnp1_G1a As Global.System.Data.DataColumn
        
        Private columnp1_G2 As Global.System.Data.DataColumn
        
        Private columnp1_G2a As Global.System.Data.DataColumn
        
        Private columnp1_G3 As Global.System.Data.DataColumn
        
        Private columnp1_G4 As Global.System.Data.DataColumn
        
        Private columnp1_G5 As Global.System.Data.DataColumn
        
        Private columnp1_H1 As Global.System.Data.DataColumn
        
        Private columnp1_H1a As Global.System.Data.DataColumn
        
        Private columnp1_H2 As Global.System.Data.DataColumn
        
        Private columnp1_H3 As Global.System.Data.DataColumn
        
        Private columnp1_H4 As Global.System.Data.DataColumn
        
        Private columnp1_J1 As Global.System.Data.DataColumn
        
        Private columnp1_J2 As Global.System.Data.DataColumn
        
        Private columnp1_L As Global.System.Data.DataColumn
        
        Private columnp1_M As Global.System.Data.DataColumn
        
        Private columnp1_A As Global.System.Data.DataColumn
        
        Private columnp1_B As Global.System.Data.DataColumn
        
        Private columnp1_D As Global.System.Data.DataColumn
        
        Private columnp1_E As Global.System.Data.DataColumn
        
        Private columnp1_G As Global.System.Data.DataColumn
        
        Private columnp1_H As Global.System.Data.DataColumn
        
        Private columnp1_J As Global.System.Data.DataColumn
        
        Private columnp1_C As Global.System.Data.DataColumn
        
        Private columnp1_F As Global.System.Data.DataColumn
        
        Private columnp1_I As Global.System.Data.DataColumn
        
        Private columnp1_K As Global.System.Data.DataColumn
        
        Private columnp1_N As Global.System.Data.DataColumn
        
        Private columnp2_naglowek As Global.System.Data.DataColumn
        
        Private columnp2_Aa As Global.System.Data.DataColumn
        
        Private columnp2_A1 As Global.System.Data.DataColumn
        
        Private columnp2_A2 As Global.System.Data.DataColumn
        
        Private columnp2_A3 As Global.System.Data.DataColumn
        
        Private columnp2_A4 As Global.System.Data.DataColumn
        
        Private columnp2_B1 As Global.System.Data.DataColumn
        
        Private columnp2_B2 As Global.System.Data.DataColumn
        
        Private columnp2_B3 As Global.System.Data.DataColumn
        
        Private columnp2_B4 As Global.System.Data.DataColumn
        
        Private columnp2_B4a As Global.System.Data.DataColumn
        
        Private columnp2_B5 As Global.System.Data.DataColumn
        
        Private columnp2_B6 As Global.System.Data.DataColumn
        
        Private columnp2_B7 As Global.System.Data.DataColumn
        
        Private columnp2_B8 As Global.System.Data.DataColumn
        
        Private columnp2_D1 As Global.System.Data.DataColumn
        
        Private columnp2_D2 As Global.System.Data.DataColumn
        
        Private columnp2_D3 As Global.System.Data.DataColumn
        
        Private columnp2_E1 As Global.System.Data.DataColumn
        
        Private columnp2_E2 As Global.System.Data.DataColumn
        
        Private columnp2_E3 As Global.System.Data.DataColumn
        
        Private columnp2_G1 As Global.System.Data.DataColumn
        
        Private columnp2_G1a As Global.System.Data.DataColumn
        
        Private columnp2_G2 As Global.System.Data.DataColumn
        
        Private columnp2_G2a As Global.System.Data.DataColumn
        
        Private columnp2_G3 As Global.System.Data.DataColumn
        
        Private columnp2_G4 As Global.System.Data.DataColumn
        
        Private columnp2_G5 As Global.System.Data.DataColumn
        
        Private columnp2_H1 As Global.System.Data.DataColumn
        
        Private columnp2_H1a As Global.System.Data.DataColumn
        
        Private columnp2_H2 As Global.System.Data.DataColumn
        
        Private columnp2_H3 As Global.System.Data.DataColumn
        
        Private columnp2_H4 As Global.System.Data.DataColumn
        
        Private columnp2_J1 As Global.System.Data.DataColumn
        
        Private columnp2_J2 As Global.System.Data.DataColumn
        
        Private columnp2_L As Global.System.Data.DataColumn
        
        Private columnp2_M As Global.System.Data.DataColumn
        
        Private columnp2_A As Global.System.Data.DataColumn
        
        Private columnp2_B As Global.System.Data.DataColumn
        
        Private columnp2_D As Global.System.Data.DataColumn
        
        Private columnp2_E As Global.System.Data.DataColumn
        
        Private columnp2_G As Global.System.Data.DataColumn
        
        Private columnp2_H As Global.System.Data.DataColumn
        
        Private columnp2_J As Global.System.Data.DataColumn
        
        Private columnp2_C As Global.System.Data.DataColumn
        
        Private columnp2_F As Global.System.Data.DataColumn
        
        Private columnp2_I As Global.System.Data.DataColumn
        
        Private columnp2_K As Global.System.Data.DataColumn
        
        Private columnp2_N As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fk_sprawozdania_rzsp"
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
        Public ReadOnly Property p1_B4aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_B4a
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
        Public ReadOnly Property p1_E1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_E1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_E2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_E2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_E3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_E3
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
        Public ReadOnly Property p1_G1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G1a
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
        Public ReadOnly Property p1_G2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G2a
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
        Public ReadOnly Property p1_G4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p1_G5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_G5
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
        Public ReadOnly Property p1_H1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_H1a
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
        Public ReadOnly Property p1_H4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_H4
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
        Public ReadOnly Property p1_J2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J2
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
        Public ReadOnly Property p1_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_M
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
        Public ReadOnly Property p1_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_J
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
        Public ReadOnly Property p1_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_I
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
        Public ReadOnly Property p1_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_N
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
        Public ReadOnly Property p2_B4aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B4a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_B5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B5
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
        Public ReadOnly Property p2_B7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_B8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_B8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_D1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_D2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_D3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_E1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_E1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p2_E2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_E2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzspRowChanging As fk_sprawozdania_rzspRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzspRowChanged As fk_sprawozdania_rzspRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzspRowDeleting As fk_sprawozdania_rzspRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event fk_sprawozdania_rzspRowDeleted As fk_sprawozdania_rzspRowChangeEventHandler
        
    End Class
    
End Class
