Namespace DataSetSprawozdaniaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_sprawozdania_funkcja_vat7_2011TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_vat7_2011"
            tableMapping.ColumnMappings.Add("miesiac", "miesiac")
            tableMapping.ColumnMappings.Add("rok", "rok")
            tableMapping.ColumnMappings.Add("p20", "p20")
            tableMapping.ColumnMappings.Add("p21", "p21")
            tableMapping.ColumnMappings.Add("p22", "p22")
            tableMapping.ColumnMappings.Add("p23", "p23")
            tableMapping.ColumnMappings.Add("p24", "p24")
            tableMapping.ColumnMappings.Add("p25", "p25")
            tableMapping.ColumnMappings.Add("p26", "p26")
            tableMapping.ColumnMappings.Add("p27", "p27")
            tableMapping.ColumnMappings.Add("p28", "p28")
            tableMapping.ColumnMappings.Add("p29", "p29")
            tableMapping.ColumnMappings.Add("p30", "p30")
            tableMapping.ColumnMappings.Add("p31", "p31")
            tableMapping.ColumnMappings.Add("p32", "p32")
            tableMapping.ColumnMappings.Add("p33", "p33")
            tableMapping.ColumnMappings.Add("p34", "p34")
            tableMapping.ColumnMappings.Add("p35", "p35")
            tableMapping.ColumnMappings.Add("p36", "p36")
            tableMapping.ColumnMappings.Add("p37", "p37")
            tableMapping.ColumnMappings.Add("p38", "p38")
            tableMapping.ColumnMappings.Add("p39", "p39")
            tableMapping.ColumnMappings.Add("p40", "p40")
            tableMapping.ColumnMappings.Add("p41", "p41")
            tableMapping.ColumnMappings.Add("p42", "p42")
            tableMapping.ColumnMappings.Add("p43", "p43")
            tableMapping.ColumnMappings.Add("p44", "p44")
            tableMapping.ColumnMappings.Add("p47", "p47")
            tableMapping.ColumnMappings.Add("p48", "p48")
            tableMapping.ColumnMappings.Add("p49", "p49")
            tableMapping.ColumnMappings.Add("p50", "p50")
            tableMapping.ColumnMappings.Add("p51", "p51")
            tableMapping.ColumnMappings.Add("p52", "p52")
            tableMapping.ColumnMappings.Add("p53", "p53")
            tableMapping.ColumnMappings.Add("p54", "p54")
            tableMapping.ColumnMappings.Add("p56_temp", "p56_temp")
            tableMapping.ColumnMappings.Add("p57_temp", "p57_temp")
            tableMapping.ColumnMappings.Add("p59", "p59")
            tableMapping.ColumnMappings.Add("cel_zlozenie", "cel_zlozenie")
            tableMapping.ColumnMappings.Add("cel_korekta", "cel_korekta")
            tableMapping.ColumnMappings.Add("rodzaj_prawny", "rodzaj_prawny")
            tableMapping.ColumnMappings.Add("rodzaj_fizyczny", "rodzaj_fizyczny")
            tableMapping.ColumnMappings.Add("imie_tekst", "imie_tekst")
            tableMapping.ColumnMappings.Add("nazwisko_tekst", "nazwisko_tekst")
            tableMapping.ColumnMappings.Add("telefon_tekst", "telefon_tekst")
            tableMapping.ColumnMappings.Add("p45", "p45")
            tableMapping.ColumnMappings.Add("p46", "p46")
            tableMapping.ColumnMappings.Add("p55", "p55")
            tableMapping.ColumnMappings.Add("p56", "p56")
            tableMapping.ColumnMappings.Add("p57", "p57")
            tableMapping.ColumnMappings.Add("p58", "p58")
            tableMapping.ColumnMappings.Add("p60", "p60")
            tableMapping.ColumnMappings.Add("p61", "p61")
            tableMapping.ColumnMappings.Add("p62", "p62")
            tableMapping.ColumnMappings.Add("p63", "p63")
            tableMapping.ColumnMappings.Add("p64", "p64")
            tableMapping.ColumnMappings.Add("p65", "p65")
            tableMapping.ColumnMappings.Add("data_wypełnienia", "data_wypełnienia")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sigmapiw_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT miesiac, rok, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, " & _ 
                "p32, p33, p34, p35, p36, p37, p38, p39, p40, p41, p42, p43, p44, p47, p48, p49, p5" & _ 
                "0, p51, p52, p53, p54, p56_temp, p57_temp, p59, cel_zlozenie, cel_korekta, rodzaj" & _ 
                "_prawny, rodzaj_fizyczny, imie_tekst, nazwisko_tekst, telefon_tekst, p45, p46, p5" & _ 
                "5, p56, p57, p58, p60, p61, p62, p63, p64, p65, data_wypełnienia FROM dbo.fk_spra" & _ 
                "wozdania_funkcja_vat7_2011(@id_okres_bilansowy, @id_okres)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2011DataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2011DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2011DataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2011DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            For i = 0 To Me.CommandCollection.Length - 1 Step 1
                
                Me._commandCollection(i).CommandTimeout = par_Connectiontimeout
                
            Next
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_sprawozdania_funkcja_vat7_2013TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "fk_sprawozdania_funkcja_vat7_2013"
            tableMapping.ColumnMappings.Add("miesiac", "miesiac")
            tableMapping.ColumnMappings.Add("rok", "rok")
            tableMapping.ColumnMappings.Add("p20", "p20")
            tableMapping.ColumnMappings.Add("p21", "p21")
            tableMapping.ColumnMappings.Add("p22", "p22")
            tableMapping.ColumnMappings.Add("p23", "p23")
            tableMapping.ColumnMappings.Add("p24", "p24")
            tableMapping.ColumnMappings.Add("p25", "p25")
            tableMapping.ColumnMappings.Add("p26", "p26")
            tableMapping.ColumnMappings.Add("p27", "p27")
            tableMapping.ColumnMappings.Add("p28", "p28")
            tableMapping.ColumnMappings.Add("p29", "p29")
            tableMapping.ColumnMappings.Add("p30", "p30")
            tableMapping.ColumnMappings.Add("p31", "p31")
            tableMapping.ColumnMappings.Add("p32", "p32")
            tableMapping.ColumnMappings.Add("p33", "p33")
            tableMapping.ColumnMappings.Add("p34", "p34")
            tableMapping.ColumnMappings.Add("p35", "p35")
            tableMapping.ColumnMappings.Add("p36", "p36")
            tableMapping.ColumnMappings.Add("p37", "p37")
            tableMapping.ColumnMappings.Add("p38", "p38")
            tableMapping.ColumnMappings.Add("p39", "p39")
            tableMapping.ColumnMappings.Add("p40", "p40")
            tableMapping.ColumnMappings.Add("p41", "p41")
            tableMapping.ColumnMappings.Add("p42", "p42")
            tableMapping.ColumnMappings.Add("p43", "p43")
            tableMapping.ColumnMappings.Add("p44", "p44")
            tableMapping.ColumnMappings.Add("p47", "p47")
            tableMapping.ColumnMappings.Add("p48", "p48")
            tableMapping.ColumnMappings.Add("p49", "p49")
            tableMapping.ColumnMappings.Add("p50", "p50")
            tableMapping.ColumnMappings.Add("p51", "p51")
            tableMapping.ColumnMappings.Add("p52", "p52")
            tableMapping.ColumnMappings.Add("p53", "p53")
            tableMapping.ColumnMappings.Add("p54", "p54")
            tableMapping.ColumnMappings.Add("p56_temp", "p56_temp")
            tableMapping.ColumnMappings.Add("p57_temp", "p57_temp")
            tableMapping.ColumnMappings.Add("p59", "p59")
            tableMapping.ColumnMappings.Add("cel_zlozenie", "cel_zlozenie")
            tableMapping.ColumnMappings.Add("cel_korekta", "cel_korekta")
            tableMapping.ColumnMappings.Add("rodzaj_prawny", "rodzaj_prawny")
            tableMapping.ColumnMappings.Add("rodzaj_fizyczny", "rodzaj_fizyczny")
            tableMapping.ColumnMappings.Add("imie_tekst", "imie_tekst")
            tableMapping.ColumnMappings.Add("nazwisko_tekst", "nazwisko_tekst")
            tableMapping.ColumnMappings.Add("telefon_tekst", "telefon_tekst")
            tableMapping.ColumnMappings.Add("p45", "p45")
            tableMapping.ColumnMappings.Add("p46", "p46")
            tableMapping.ColumnMappings.Add("p55", "p55")
            tableMapping.ColumnMappings.Add("p56", "p56")
            tableMapping.ColumnMappings.Add("p57", "p57")
            tableMapping.ColumnMappings.Add("p58", "p58")
            tableMapping.ColumnMappings.Add("p60", "p60")
            tableMapping.ColumnMappings.Add("p61", "p61")
            tableMapping.ColumnMappings.Add("p62", "p62")
            tableMapping.ColumnMappings.Add("p63", "p63")
            tableMapping.ColumnMappings.Add("p64", "p64")
            tableMapping.ColumnMappings.Add("p65", "p65")
            tableMapping.ColumnMappings.Add("data_wypełnienia", "data_wypełnienia")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sigmapiw_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT miesiac, rok, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, " & _ 
                "p32, p33, p34, p35, p36, p37, p38, p39, p40, p41, p42, p43, p44, p47, p48, p49, p5" & _ 
                "0, p51, p52, p53, p54, p56_temp, p57_temp, p59, cel_zlozenie, cel_korekta, rodzaj" & _ 
                "_prawny, rodzaj_fizyczny, imie_tekst, nazwisko_tekst, telefon_tekst, p45, p46, p5" & _ 
                "5, p56, p57, p58, p60, p61, p62, p63, p64, p65, data_wypełnienia FROM dbo.fk_spra" & _ 
                "wozdania_funkcja_vat7_2013(@id_okres_bilansowy, @id_okres)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2013DataTable, ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal id_okres_bilansowy As Integer, ByVal id_okres As Integer) As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2013DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_okres_bilansowy,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_okres,Integer)
            Dim dataTable As DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2013DataTable = New DataSetSprawozdania.fk_sprawozdania_funkcja_vat7_2013DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Sub mySetCommandTimeout(ByVal par_Connectiontimeout As Integer)
            Dim i As Integer
            For i = 0 To Me.CommandCollection.Length - 1 Step 1
                
                Me._commandCollection(i).CommandTimeout = par_Connectiontimeout
                
            Next
        End Sub
    End Class
    
End Namespace
