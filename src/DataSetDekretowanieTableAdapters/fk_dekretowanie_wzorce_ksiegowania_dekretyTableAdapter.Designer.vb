Namespace DataSetDekretowanieTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter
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
            tableMapping.DataSetTable = "fk_dekretowanie_wzorce_ksiegowania_dekrety"
            tableMapping.ColumnMappings.Add("id_wzorzec_ksiegowania_pozycja", "id_wzorzec_ksiegowania_pozycja")
            tableMapping.ColumnMappings.Add("id_miejsce", "id_miejsce")
            tableMapping.ColumnMappings.Add("id_operacja", "id_operacja")
            tableMapping.ColumnMappings.Add("id_wzorzec_ksiegowania", "id_wzorzec_ksiegowania")
            tableMapping.ColumnMappings.Add("symbol_miejsca", "symbol_miejsca")
            tableMapping.ColumnMappings.Add("nazwa_miejsca", "nazwa_miejsca")
            tableMapping.ColumnMappings.Add("numer_magazynu", "numer_magazynu")
            tableMapping.ColumnMappings.Add("id_baza", "id_baza")
            tableMapping.ColumnMappings.Add("infiks_xx", "infiks_xx")
            tableMapping.ColumnMappings.Add("symbol_operacji", "symbol_operacji")
            tableMapping.ColumnMappings.Add("nazwa_operacji", "nazwa_operacji")
            tableMapping.ColumnMappings.Add("dziennik", "dziennik")
            tableMapping.ColumnMappings.Add("rejestr", "rejestr")
            tableMapping.ColumnMappings.Add("infiks_yy", "infiks_yy")
            tableMapping.ColumnMappings.Add("symbol_wzorca_ksiegowania", "symbol_wzorca_ksiegowania")
            tableMapping.ColumnMappings.Add("nazwa_wzorca_ksiegowania", "nazwa_wzorca_ksiegowania")
            tableMapping.ColumnMappings.Add("kierunek", "kierunek")
            tableMapping.ColumnMappings.Add("strona", "strona")
            tableMapping.ColumnMappings.Add("konto", "konto")
            tableMapping.ColumnMappings.Add("symbol_elementu_kwota", "symbol_elementu_kwota")
            tableMapping.ColumnMappings.Add("nazwa_elementu_kwota", "nazwa_elementu_kwota")
            tableMapping.ColumnMappings.Add("symbol_elementu_tresc", "symbol_elementu_tresc")
            tableMapping.ColumnMappings.Add("nazwa_elementu_tresc", "nazwa_elementu_tresc")
            tableMapping.ColumnMappings.Add("symbol_elementu_uwagi", "symbol_elementu_uwagi")
            tableMapping.ColumnMappings.Add("nazwa_elementu_uwagi", "nazwa_elementu_uwagi")
            tableMapping.ColumnMappings.Add("konto_istnieje", "konto_istnieje")
            tableMapping.ColumnMappings.Add("symbol_elementu_warunek", "symbol_elementu_warunek")
            tableMapping.ColumnMappings.Add("nazwa_elementu_warunek", "nazwa_elementu_warunek")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.VelveZo.My.MySettings.Default.brivefen_fkd_firmaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id_wzorzec_ksiegowania_pozycja, id_miejsce, id_operacja, id_wzorzec_ksiego"& _ 
                "wania, symbol_miejsca, nazwa_miejsca, numer_magazynu, id_baza, infiks_xx, symbo"& _ 
                "l_operacji, nazwa_operacji, dziennik, rejestr, infiks_yy, symbol_wzorca_ksiegowa"& _ 
                "nia, nazwa_wzorca_ksiegowania, kierunek, strona, konto, konto_istnieje, symbol_e"& _ 
                "lementu_kwota, nazwa_elementu_kwota, symbol_elementu_tresc, nazwa_elementu_tresc"& _ 
                ", symbol_elementu_uwagi, nazwa_elementu_uwagi, symbol_elementu_warunek, nazwa_el"& _ 
                "ementu_warunek  FROM dbo.fk_dekretowanie_wzorce_ksiegowania_dekrety(@id_miej"& _ 
                "sce, @id_operacja,@id_okres_bilansowy)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY id_wzorzec_ksiegow"& _ 
                "ania_pozycja"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_miejsce", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_operacja", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.fk_dekretowanie_zapisz_szablon_01"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_miejsce", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_operacja", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_rejestru", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dziennik", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_rejestr", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_kontrahenta", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@numer_faktury", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dotyczy_faktury", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dokument", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data3", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dataKsiegowania", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@termin_platnosci", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sposob_platnosci", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_kosztow", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_pracownika", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@wartosc_dokumentu", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_stawka_vat1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@netto1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vat1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@detaliczna1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_stawka_vat2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@netto2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vat2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@detaliczna2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_stawka_vat3", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@netto3", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vat3", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@detaliczna3", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_stawka_vat4", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@netto4", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vat4", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@detaliczna4", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_stawka_vat5", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@netto5", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vat5", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@detaliczna5", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_stawka_vat6", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@netto6", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vat6", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@detaliczna6", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "dbo.fk_dekretowanie_zapisz_szablon_02"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_miejsce", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_operacja", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres_bilansowy", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_okres", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dziennik", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_kontrahenta", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_waluta", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kurs", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 10, 7, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@konto_kosztow", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc1", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi1", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc2", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi2", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc3", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi3", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota3", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki3", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia3", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc4", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi4", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota4", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki4", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia4", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc5", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi5", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota5", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki5", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia5", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc6", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi6", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota6", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki6", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia6", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc7", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi7", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota7", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki7", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia7", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc8", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi8", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota8", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki8", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia8", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc9", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi9", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota9", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki9", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia9", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tresc10", Global.System.Data.SqlDbType.VarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uwagi10", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kwota10", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@odsetki10", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 15, 2, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_dekret_rozliczenia10", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable, ByVal id_miejsce As Integer, ByVal id_operacja As Integer, ByVal id_okres_bilansowy As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_miejsce,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_operacja,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_okres_bilansowy,Integer)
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
        Public Overloads Overridable Function GetData(ByVal id_miejsce As Integer, ByVal id_operacja As Integer, ByVal id_okres_bilansowy As Integer) As DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id_miejsce,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(id_operacja,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(id_okres_bilansowy,Integer)
            Dim dataTable As DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable = New DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function fk_dekretowanie_zapisz_szablon_01(ByVal id_miejsce As Global.System.Nullable(Of Integer), ByVal id_operacja As Global.System.Nullable(Of Integer), ByVal id_okres_bilansowy As Global.System.Nullable(Of Integer), ByVal id_okres As Global.System.Nullable(Of Integer), ByVal id_okres_rejestru As Global.System.Nullable(Of Integer), ByVal id_dziennik As Global.System.Nullable(Of Integer), ByVal id_rejestr As Global.System.Nullable(Of Integer), ByVal konto_kontrahenta As String, ByVal numer_faktury As String, ByVal dotyczy_faktury As String, ByVal uwagi As String, ByVal dokument As String, ByVal data1 As Global.System.Nullable(Of Date), ByVal data2 As Global.System.Nullable(Of Date), ByVal data3 As Global.System.Nullable(Of Date), ByVal dataKsiegowania As Global.System.Nullable(Of Date), ByVal termin_platnosci As Global.System.Nullable(Of Date), ByVal sposob_platnosci As String, ByVal konto_kosztow As String, ByVal konto_pracownika As String, ByVal wartosc_dokumentu As Global.System.Nullable(Of Decimal), ByVal id_stawka_vat1 As Global.System.Nullable(Of Integer), ByVal netto1 As Global.System.Nullable(Of Decimal), ByVal vat1 As Global.System.Nullable(Of Decimal), ByVal detaliczna1 As Global.System.Nullable(Of Decimal), ByVal id_stawka_vat2 As Global.System.Nullable(Of Integer), ByVal netto2 As Global.System.Nullable(Of Decimal), ByVal vat2 As Global.System.Nullable(Of Decimal), ByVal detaliczna2 As Global.System.Nullable(Of Decimal), ByVal id_stawka_vat3 As Global.System.Nullable(Of Integer), ByVal netto3 As Global.System.Nullable(Of Decimal), ByVal vat3 As Global.System.Nullable(Of Decimal), ByVal detaliczna3 As Global.System.Nullable(Of Decimal), ByVal id_stawka_vat4 As Global.System.Nullable(Of Integer), ByVal netto4 As Global.System.Nullable(Of Decimal), ByVal vat4 As Global.System.Nullable(Of Decimal), ByVal detaliczna4 As Global.System.Nullable(Of Decimal), ByVal id_stawka_vat5 As Global.System.Nullable(Of Integer), ByVal netto5 As Global.System.Nullable(Of Decimal), ByVal vat5 As Global.System.Nullable(Of Decimal), ByVal detaliczna5 As Global.System.Nullable(Of Decimal), ByVal id_stawka_vat6 As Global.System.Nullable(Of Integer), ByVal netto6 As Global.System.Nullable(Of Decimal), ByVal vat6 As Global.System.Nullable(Of Decimal), ByVal detaliczna6 As Global.System.Nullable(Of Decimal)) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (id_miejsce.HasValue = true) Then
                command.Parameters(1).Value = CType(id_miejsce.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (id_operacja.HasValue = true) Then
                command.Parameters(2).Value = CType(id_operacja.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (id_okres_bilansowy.HasValue = true) Then
                command.Parameters(3).Value = CType(id_okres_bilansowy.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (id_okres.HasValue = true) Then
                command.Parameters(4).Value = CType(id_okres.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (id_okres_rejestru.HasValue = true) Then
                command.Parameters(5).Value = CType(id_okres_rejestru.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (id_dziennik.HasValue = true) Then
                command.Parameters(6).Value = CType(id_dziennik.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (id_rejestr.HasValue = true) Then
                command.Parameters(7).Value = CType(id_rejestr.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (konto_kontrahenta Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(konto_kontrahenta,String)
            End If
            If (numer_faktury Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(numer_faktury,String)
            End If
            If (dotyczy_faktury Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(dotyczy_faktury,String)
            End If
            If (uwagi Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(uwagi,String)
            End If
            If (dokument Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(dokument,String)
            End If
            If (data1.HasValue = true) Then
                command.Parameters(13).Value = CType(data1.Value,Date)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (data2.HasValue = true) Then
                command.Parameters(14).Value = CType(data2.Value,Date)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (data3.HasValue = true) Then
                command.Parameters(15).Value = CType(data3.Value,Date)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (dataKsiegowania.HasValue = true) Then
                command.Parameters(16).Value = CType(dataKsiegowania.Value,Date)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (termin_platnosci.HasValue = true) Then
                command.Parameters(17).Value = CType(termin_platnosci.Value,Date)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (sposob_platnosci Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(sposob_platnosci,String)
            End If
            If (konto_kosztow Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(konto_kosztow,String)
            End If
            If (konto_pracownika Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(konto_pracownika,String)
            End If
            If (wartosc_dokumentu.HasValue = true) Then
                command.Parameters(21).Value = CType(wartosc_dokumentu.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (id_stawka_vat1.HasValue = true) Then
                command.Parameters(22).Value = CType(id_stawka_vat1.Value,Integer)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (netto1.HasValue = true) Then
                command.Parameters(23).Value = CType(netto1.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (vat1.HasValue = true) Then
                command.Parameters(24).Value = CType(vat1.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (detaliczna1.HasValue = true) Then
                command.Parameters(25).Value = CType(detaliczna1.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (id_stawka_vat2.HasValue = true) Then
                command.Parameters(26).Value = CType(id_stawka_vat2.Value,Integer)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (netto2.HasValue = true) Then
                command.Parameters(27).Value = CType(netto2.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (vat2.HasValue = true) Then
                command.Parameters(28).Value = CType(vat2.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (detaliczna2.HasValue = true) Then
                command.Parameters(29).Value = CType(detaliczna2.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (id_stawka_vat3.HasValue = true) Then
                command.Parameters(30).Value = CType(id_stawka_vat3.Value,Integer)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (netto3.HasValue = true) Then
                command.Parameters(31).Value = CType(netto3.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (vat3.HasValue = true) Then
                command.Parameters(32).Value = CType(vat3.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (detaliczna3.HasValue = true) Then
                command.Parameters(33).Value = CType(detaliczna3.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (id_stawka_vat4.HasValue = true) Then
                command.Parameters(34).Value = CType(id_stawka_vat4.Value,Integer)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (netto4.HasValue = true) Then
                command.Parameters(35).Value = CType(netto4.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (vat4.HasValue = true) Then
                command.Parameters(36).Value = CType(vat4.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (detaliczna4.HasValue = true) Then
                command.Parameters(37).Value = CType(detaliczna4.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (id_stawka_vat5.HasValue = true) Then
                command.Parameters(38).Value = CType(id_stawka_vat5.Value,Integer)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (netto5.HasValue = true) Then
                command.Parameters(39).Value = CType(netto5.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (vat5.HasValue = true) Then
                command.Parameters(40).Value = CType(vat5.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (detaliczna5.HasValue = true) Then
                command.Parameters(41).Value = CType(detaliczna5.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (id_stawka_vat6.HasValue = true) Then
                command.Parameters(42).Value = CType(id_stawka_vat6.Value,Integer)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (netto6.HasValue = true) Then
                command.Parameters(43).Value = CType(netto6.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (vat6.HasValue = true) Then
                command.Parameters(44).Value = CType(vat6.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (detaliczna6.HasValue = true) Then
                command.Parameters(45).Value = CType(detaliczna6.Value,Decimal)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function fk_dekretowanie_zapisz_szablon_02(ByVal id_miejsce As Global.System.Nullable(Of Integer), ByVal id_operacja As Global.System.Nullable(Of Integer), ByVal id_okres_bilansowy As Global.System.Nullable(Of Integer), ByVal id_okres As Global.System.Nullable(Of Integer), ByVal id_dziennik As Global.System.Nullable(Of Integer), ByVal konto_kontrahenta As String, ByVal data As Global.System.Nullable(Of Date), ByVal id_waluta As Global.System.Nullable(Of Integer), ByVal kurs As Global.System.Nullable(Of Decimal), ByVal konto_kosztow As String, ByVal tresc1 As String, ByVal uwagi1 As String, ByVal kwota1 As Global.System.Nullable(Of Decimal), ByVal odsetki1 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia1 As Global.System.Nullable(Of Integer), ByVal tresc2 As String, ByVal uwagi2 As String, ByVal kwota2 As Global.System.Nullable(Of Decimal), ByVal odsetki2 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia2 As Global.System.Nullable(Of Integer), ByVal tresc3 As String, ByVal uwagi3 As String, ByVal kwota3 As Global.System.Nullable(Of Decimal), ByVal odsetki3 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia3 As Global.System.Nullable(Of Integer), ByVal tresc4 As String, ByVal uwagi4 As String, ByVal kwota4 As Global.System.Nullable(Of Decimal), ByVal odsetki4 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia4 As Global.System.Nullable(Of Integer), ByVal tresc5 As String, ByVal uwagi5 As String, ByVal kwota5 As Global.System.Nullable(Of Decimal), ByVal odsetki5 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia5 As Global.System.Nullable(Of Integer), ByVal tresc6 As String, ByVal uwagi6 As String, ByVal kwota6 As Global.System.Nullable(Of Decimal), ByVal odsetki6 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia6 As Global.System.Nullable(Of Integer), ByVal tresc7 As String, ByVal uwagi7 As String, ByVal kwota7 As Global.System.Nullable(Of Decimal), ByVal odsetki7 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia7 As Global.System.Nullable(Of Integer), ByVal tresc8 As String, ByVal uwagi8 As String, ByVal kwota8 As Global.System.Nullable(Of Decimal), ByVal odsetki8 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia8 As Global.System.Nullable(Of Integer), ByVal tresc9 As String, ByVal uwagi9 As String, ByVal kwota9 As Global.System.Nullable(Of Decimal), ByVal odsetki9 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia9 As Global.System.Nullable(Of Integer), ByVal tresc10 As String, ByVal uwagi10 As String, ByVal kwota10 As Global.System.Nullable(Of Decimal), ByVal odsetki10 As Global.System.Nullable(Of Decimal), ByVal id_dekret_rozliczenia10 As Global.System.Nullable(Of Integer)) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (id_miejsce.HasValue = true) Then
                command.Parameters(1).Value = CType(id_miejsce.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (id_operacja.HasValue = true) Then
                command.Parameters(2).Value = CType(id_operacja.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (id_okres_bilansowy.HasValue = true) Then
                command.Parameters(3).Value = CType(id_okres_bilansowy.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (id_okres.HasValue = true) Then
                command.Parameters(4).Value = CType(id_okres.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (id_dziennik.HasValue = true) Then
                command.Parameters(5).Value = CType(id_dziennik.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (konto_kontrahenta Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(konto_kontrahenta,String)
            End If
            If (data.HasValue = true) Then
                command.Parameters(7).Value = CType(data.Value,Date)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (id_waluta.HasValue = true) Then
                command.Parameters(8).Value = CType(id_waluta.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (kurs.HasValue = true) Then
                command.Parameters(9).Value = CType(kurs.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (konto_kosztow Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(konto_kosztow,String)
            End If
            If (tresc1 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(tresc1,String)
            End If
            If (uwagi1 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(uwagi1,String)
            End If
            If (kwota1.HasValue = true) Then
                command.Parameters(13).Value = CType(kwota1.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (odsetki1.HasValue = true) Then
                command.Parameters(14).Value = CType(odsetki1.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia1.HasValue = true) Then
                command.Parameters(15).Value = CType(id_dekret_rozliczenia1.Value,Integer)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (tresc2 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(tresc2,String)
            End If
            If (uwagi2 Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(uwagi2,String)
            End If
            If (kwota2.HasValue = true) Then
                command.Parameters(18).Value = CType(kwota2.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (odsetki2.HasValue = true) Then
                command.Parameters(19).Value = CType(odsetki2.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia2.HasValue = true) Then
                command.Parameters(20).Value = CType(id_dekret_rozliczenia2.Value,Integer)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (tresc3 Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(tresc3,String)
            End If
            If (uwagi3 Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(uwagi3,String)
            End If
            If (kwota3.HasValue = true) Then
                command.Parameters(23).Value = CType(kwota3.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (odsetki3.HasValue = true) Then
                command.Parameters(24).Value = CType(odsetki3.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia3.HasValue = true) Then
                command.Parameters(25).Value = CType(id_dekret_rozliczenia3.Value,Integer)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (tresc4 Is Nothing) Then
                command.Parameters(26).Value = Global.System.DBNull.Value
            Else
                command.Parameters(26).Value = CType(tresc4,String)
            End If
            If (uwagi4 Is Nothing) Then
                command.Parameters(27).Value = Global.System.DBNull.Value
            Else
                command.Parameters(27).Value = CType(uwagi4,String)
            End If
            If (kwota4.HasValue = true) Then
                command.Parameters(28).Value = CType(kwota4.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (odsetki4.HasValue = true) Then
                command.Parameters(29).Value = CType(odsetki4.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia4.HasValue = true) Then
                command.Parameters(30).Value = CType(id_dekret_rozliczenia4.Value,Integer)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (tresc5 Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(tresc5,String)
            End If
            If (uwagi5 Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(uwagi5,String)
            End If
            If (kwota5.HasValue = true) Then
                command.Parameters(33).Value = CType(kwota5.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (odsetki5.HasValue = true) Then
                command.Parameters(34).Value = CType(odsetki5.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia5.HasValue = true) Then
                command.Parameters(35).Value = CType(id_dekret_rozliczenia5.Value,Integer)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (tresc6 Is Nothing) Then
                command.Parameters(36).Value = Global.System.DBNull.Value
            Else
                command.Parameters(36).Value = CType(tresc6,String)
            End If
            If (uwagi6 Is Nothing) Then
                command.Parameters(37).Value = Global.System.DBNull.Value
            Else
                command.Parameters(37).Value = CType(uwagi6,String)
            End If
            If (kwota6.HasValue = true) Then
                command.Parameters(38).Value = CType(kwota6.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (odsetki6.HasValue = true) Then
                command.Parameters(39).Value = CType(odsetki6.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia6.HasValue = true) Then
                command.Parameters(40).Value = CType(id_dekret_rozliczenia6.Value,Integer)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (tresc7 Is Nothing) Then
                command.Parameters(41).Value = Global.System.DBNull.Value
            Else
                command.Parameters(41).Value = CType(tresc7,String)
            End If
            If (uwagi7 Is Nothing) Then
                command.Parameters(42).Value = Global.System.DBNull.Value
            Else
                command.Parameters(42).Value = CType(uwagi7,String)
            End If
            If (kwota7.HasValue = true) Then
                command.Parameters(43).Value = CType(kwota7.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (odsetki7.HasValue = true) Then
                command.Parameters(44).Value = CType(odsetki7.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia7.HasValue = true) Then
                command.Parameters(45).Value = CType(id_dekret_rozliczenia7.Value,Integer)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (tresc8 Is Nothing) Then
                command.Parameters(46).Value = Global.System.DBNull.Value
            Else
                command.Parameters(46).Value = CType(tresc8,String)
            End If
            If (uwagi8 Is Nothing) Then
                command.Parameters(47).Value = Global.System.DBNull.Value
            Else
                command.Parameters(47).Value = CType(uwagi8,String)
            End If
            If (kwota8.HasValue = true) Then
                command.Parameters(48).Value = CType(kwota8.Value,Decimal)
            Else
                command.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (odsetki8.HasValue = true) Then
                command.Parameters(49).Value = CType(odsetki8.Value,Decimal)
            Else
                command.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia8.HasValue = true) Then
                command.Parameters(50).Value = CType(id_dekret_rozliczenia8.Value,Integer)
            Else
                command.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (tresc9 Is Nothing) Then
                command.Parameters(51).Value = Global.System.DBNull.Value
            Else
                command.Parameters(51).Value = CType(tresc9,String)
            End If
            If (uwagi9 Is Nothing) Then
                command.Parameters(52).Value = Global.System.DBNull.Value
            Else
                command.Parameters(52).Value = CType(uwagi9,String)
            End If
            If (kwota9.HasValue = true) Then
                command.Parameters(53).Value = CType(kwota9.Value,Decimal)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (odsetki9.HasValue = true) Then
                command.Parameters(54).Value = CType(odsetki9.Value,Decimal)
            Else
                command.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia9.HasValue = true) Then
                command.Parameters(55).Value = CType(id_dekret_rozliczenia9.Value,Integer)
            Else
                command.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (tresc10 Is Nothing) Then
                command.Parameters(56).Value = Global.System.DBNull.Value
            Else
                command.Parameters(56).Value = CType(tresc10,String)
            End If
            If (uwagi10 Is Nothing) Then
                command.Parameters(57).Value = Global.System.DBNull.Value
            Else
                command.Parameters(57).Value = CType(uwagi10,String)
            End If
            If (kwota10.HasValue = true) Then
                command.Parameters(58).Value = CType(kwota10.Value,Decimal)
            Else
                command.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (odsetki10.HasValue = true) Then
                command.Parameters(59).Value = CType(odsetki10.Value,Decimal)
            Else
                command.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (id_dekret_rozliczenia10.HasValue = true) Then
                command.Parameters(60).Value = CType(id_dekret_rozliczenia10.Value,Integer)
            Else
                command.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
