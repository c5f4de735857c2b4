' Holds the connection settings for one SQL Server database and runs the program's small lookups
' and updates against it through a single shared SqlConnection. Settings arrive through
' LadujKonfiguracje or the public fields, ConnectionString assembles them, and ConnectionObject
' builds the connection lazily for every query method to borrow. Setting BazaPrefix or Firma
' recomputes InitialCatalog and drops the connection, so the next query uses the new catalog.
' LadujKonfiguracje replaces the connection at once through ConnectionReset. Each query method
' opens the shared connection, runs one command and closes it again, so one call must finish
' before another opens the same connection.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Text.Encoding
Imports System.Data.SqlClient


Public Class BazaDanych
    'nie każde pole dotyczące obiektu łączącego się z bazą danych musi być raz ustalone i póxniej niezmienne.
    'Ponieważ obiekt jest w projekcie jeden, zbiorczy ze wszystkimi bazami z których korzystamy, to pola dotyczące
    'ustalenia połączenia z nimi i zarządzania nimi powinny mieć możliwość modyfikowania. Sam obiekt sprawdza czy
    'dokonano zmiany bazy czy firmy i w przypadku takiej ingerencji ustawia na potrzeby zapytań aktualną bazę docelową 

    Private sBazaPrefix As String = "brivefen_fkd_" 'nazwa może ulec zmianie na etapie testu
    ''' <summary>
    ''' Joined with the prefix to form InitialCatalog; e.g. Firma " 01 " gives "brivefen_fkd_01".
    ''' </summary>
    Private sFirma As String = "" 'unikalny kod dla każdej firmy
    ''' <summary>
    ''' Recomputed from prefix and company code whenever BazaPrefix or Firma is set, but
    ''' LadujKonfiguracje copies it straight from the configuration, so it equals that concatenation
    ''' only when one of those setters ran last; a blank value leaves Initial Catalog out of
    ''' ConnectionString.
    ''' </summary>
    Public InitialCatalog As String = ""  '= (sBazaPrefix + sFirma)
    ''' <summary>
    ''' Always written into ConnectionString, even when empty, unlike the optional settings below,
    ''' which are skipped when blank.
    ''' </summary>
    Public IntegratedSecurity As String = ""
    Public PersistSecurityInfo As String = ""
    Public PacketSize As String = ""
    ''' <summary>
    ''' Blank leaves Connect Timeout out of the connection string, so the provider default applies.
    ''' </summary>
    Public ConnectTimeOut As String = ""
    Public AttachDbFilename As String = ""
    Public UserInstance As String = ""
    ''' <summary>
    ''' LadujKonfiguracje never touches UserID or Password, so they must be assigned separately;
    ''' User ID is always written to the connection string, Password only when non-blank.
    ''' </summary>
    Public UserID As String = ""
    Public Password As String = ""

    ''' <summary>
    ''' One connection shared by all query methods; Nothing means ConnectionObject must rebuild it
    ''' from the current settings on its next call.
    ''' </summary>
    Private sqlConnection As SqlClient.SqlConnection
    Private _DataSource As String = ""

    ''' <summary>
    ''' Unlike BazaPrefix and Firma, this setter does not reset the connection, so a new server
    ''' takes effect only after ConnectionReset or a later setter call.
    ''' </summary>
    Public Property DataSource() As String
        Set(ByVal value As String)
            _DataSource = value
        End Set
        Get
            Return _DataSource
        End Get
    End Property

    Public ReadOnly Property nWersjaBazyDanych() As Integer
        Get
            ' Val reads leading digits and yields 0 for empty or non-numeric text, which is also
            ' what a failed lookup produces.
            Return Val(WartoscKluczaTabeliKonfiguracja("wersja_bazy_danych"))
        End Get
    End Property
    Public ReadOnly Property sWersjaBazyDanych() As String
        Get
            Dim pom As String = WartoscKluczaTabeliKonfiguracja("wersja_bazy_danych")
            ' Splits an eight-character value into 4-2-2 groups, so "12345678" becomes
            ' "1234.56.78"; shorter text leaves the trailing groups empty, and a failed lookup
            ' gives "..".
            Return String.Format("{0}.{1}.{2}", Mid(pom, 1, 4), Mid(pom, 5, 2), Mid(pom, 7, 2))
        End Get
    End Property
    Public ReadOnly Property nWersjaProcedur() As Integer
        Get
            Return Val(WartoscKluczaTabeliKonfiguracja("wersja_procedur"))
        End Get
    End Property

    Public ReadOnly Property sWersjaProcedur() As String
        Get
            ' Same 4-2-2 formatting as sWersjaBazyDanych, applied to the procedures version key.
            Dim pom As String = WartoscKluczaTabeliKonfiguracja("wersja_procedur")
            Return String.Format("{0}.{1}.{2}", Mid(pom, 1, 4), Mid(pom, 5, 2), Mid(pom, 7, 2))
        End Get
    End Property

    Public ReadOnly Property nWymaganaWersjaProgramu() As Integer
        Get
            Return Val(WartoscKluczaTabeliKonfiguracja("wymagana_wersja_programu"))
        End Get
    End Property
    Public ReadOnly Property sWymaganaWersjaProgramu() As String
        Get
            ' Same 4-2-2 formatting, applied to the minimum program version key.
            Dim pom As String = WartoscKluczaTabeliKonfiguracja("wymagana_wersja_programu")
            Return String.Format("{0}.{1}.{2}", Mid(pom, 1, 4), Mid(pom, 5, 2), Mid(pom, 7, 2))
        End Get
    End Property

    Public Property BazaPrefix() As String
        Set(ByVal value As String)

            ' The setter trims its input, rebuilds InitialCatalog from both trimmed parts and
            ' discards the old connection without closing it; ConnectionObject then builds a fresh
            ' one with the new catalog on the next query.
            sBazaPrefix = value.Trim
            InitialCatalog = sBazaPrefix.Trim + sFirma.Trim
            sqlConnection = Nothing
        End Set
        Get
            Return sBazaPrefix
        End Get
    End Property
    Public Property Firma() As String
        Set(ByVal value As String)
            ' Works like BazaPrefix, so prefix "x_" with Firma "02" gives InitialCatalog "x_02"
            ' from the next ConnectionObject call on.
            sFirma = value.Trim
            InitialCatalog = sBazaPrefix.Trim + sFirma.Trim
            sqlConnection = Nothing
        End Set
        Get
            Return sFirma
        End Get
    End Property


    Public Sub LadujKonfiguracje(ByVal konf As Konfiguracja)
        DataSource = konf.DataSource
        ' Sets the catalog directly, bypassing BazaPrefix and Firma, so the stored prefix and
        ' company code may no longer match InitialCatalog.
        InitialCatalog = konf.InitialCatalog
        IntegratedSecurity = konf.IntegratedSecurity
        PersistSecurityInfo = konf.PersistSecurityInfo
        PacketSize = konf.PacketSize
        ' A blank timeout in the configuration keeps the previous value, so an earlier timeout
        ' survives a reload.
        If RTrim(LTrim(konf.ConnectTimeOut)) <> "" Then
            ConnectTimeOut = konf.ConnectTimeOut
        End If
        AttachDbFilename = konf.AttachDbFilename
        UserInstance = konf.UserInstance

        'Wymuszenie restartu obiektu połączenia z bazą
        'aby spowodować użycie nowego łańcucha połączeniowego
        ConnectionReset()

    End Sub

    Public Function ConnectionStringMaster() As String
        ' Always targets the master catalog on the same server with SQL login credentials only,
        ' ignoring the configured catalog and every other option; ConnectionObject does not use
        ' it.
        Return "Data Source=" + DataSource + "; Initial Catalog=master; User ID=" + UserID + "; Password=" + Password
    End Function

    Public Function ConnectionString() As String
        ' Rebuilt from the current field values on each call. IIf drops any optional part that is
        ' blank after trimming. For example, DataSource "srv" and IntegratedSecurity "True" with
        ' all else empty give "Data Source=srv; Integrated Security=True; User ID=".
        Return "Data Source=" + DataSource _
        + IIf(LTrim(RTrim(InitialCatalog)) = "", "", "; Initial Catalog=" + InitialCatalog) _
        + "; Integrated Security=" + IntegratedSecurity _
        + IIf(LTrim(RTrim(PersistSecurityInfo)) = "", "", "; Persist Security Info=" + PersistSecurityInfo) _
        + IIf(LTrim(RTrim(PacketSize)) = "", "", "; Packet Size=" + PacketSize) _
        + "; User ID=" + UserID _
        + IIf(LTrim(RTrim(Password)) = "", "", "; Password=" + Password) _
        + IIf(LTrim(RTrim(ConnectTimeOut)) = "", "", "; Connect Timeout=" + ConnectTimeOut) _
        + IIf(LTrim(RTrim(AttachDbFilename)) = "", "", "; AttachDbFilename=" + AttachDbFilename) _
        + IIf(LTrim(RTrim(UserInstance)) = "", "", "; User Instance=" + UserInstance)

    End Function

    'Funkcja zwracająca obiekt połączeinia.
    'Radzi sobie z przypadkiem, gdy obiekt został utworzony i skonfigurowany ( przez ustawienie domyślnej bazy), ale nie użyty do połaczenia
    'W takiej sytuacji obiekt tu nie jest zwracany raz jeszcze ale modyfikowany przez konstruktor z nowym, autualnym łańcuchem połączeniowym
    Public Function ConnectionObject() As SqlClient.SqlConnection
        ' Creates the shared connection on first use and otherwise returns it unchanged, so field
        ' changes made without a setter or ConnectionReset do not reach it.
        If sqlConnection Is Nothing Then
            sqlConnection = New SqlClient.SqlConnection(ConnectionString)
        Else
            If sqlConnection.ConnectionString = "" Then    'gdy skonfigurowano ale nie użyto połaczenie jest ""
                sqlConnection = New SqlClient.SqlConnection(ConnectionString)
            End If
        End If
        Return sqlConnection
    End Function

    ''' <summary>
    ''' Closes the current connection and ignores any error from Close, then immediately builds a
    ''' new one from the current settings, which ConnectionObject returns from then on.
    ''' </summary>
    Public Sub ConnectionReset()
        If (sqlConnection IsNot Nothing) Then
            Try
                sqlConnection.Close()
            Catch ex As Exception
            End Try
        End If
        sqlConnection = New SqlClient.SqlConnection(ConnectionString)

    End Sub

    'Funkcja pobiera wartość klucza przekazanego w parametrze z tabeli konfiguracja
    Public Function WartoscKluczaTabeliKonfiguracja(ByVal pom_klucz As String) As String
        ' Starts empty so that a failed lookup returns "". Every query method below follows the
        ' same pattern: take the shared connection from ConnectionObject, bind typed parameters,
        ' open, run once, close, and map any exception to a fixed fallback.
        WartoscKluczaTabeliKonfiguracja = ""
        Dim sqlCmd = New SqlClient.SqlCommand("Select wartosc from konfiguracja where klucz=@par_klucz", ConnectionObject)
        Dim param As SqlParameter
        ' The key is bound as a VarChar(32) parameter instead of being concatenated into the SQL
        ' text.
        param = New SqlParameter("@par_klucz", SqlDbType.VarChar, 32)
        param.Value = pom_klucz
        sqlCmd.Parameters.Add(param)
        ' Set only after Open succeeds, so Finally closes only a connection that was actually
        ' opened; closing an already closed SqlConnection does nothing.
        Dim otwarte As Boolean = False
        Try
            sqlConnection.Open()
            otwarte = True
            ' A missing row yields Nothing; a NULL value cannot convert to String, throws inside
            ' the Try and so returns "".
            WartoscKluczaTabeliKonfiguracja = sqlCmd.ExecuteScalar
            sqlConnection.Close()
        Catch ex As Exception
            WartoscKluczaTabeliKonfiguracja = ""
        Finally
            If otwarte Then sqlConnection.Close()
        End Try
        sqlCmd.Dispose()
    End Function

    Public Function CzyOkresZamkniety(ByVal pom_id_okres As Integer) As Boolean
        ' Any exception, such as a connection failure or a NULL zamkniety, makes the period count
        ' as closed; an id with no row converts Nothing to False, so an unknown period reads as
        ' open.
        CzyOkresZamkniety = False
        Dim sqlCmd = New SqlClient.SqlCommand("Select zamkniety from okresy where id_okres=@par_id_okres", ConnectionObject)
        Dim param As SqlParameter
        param = New SqlParameter("@par_id_okres", SqlDbType.Int)
        param.Value = pom_id_okres
        sqlCmd.Parameters.Add(param)
        Dim otwarte As Boolean = False
        Try
            sqlConnection.Open()
            otwarte = True
            CzyOkresZamkniety = sqlCmd.ExecuteScalar
            sqlConnection.Close()
        Catch ex As Exception
            CzyOkresZamkniety = True
        Finally
            If otwarte Then sqlConnection.Close()
        End Try
        sqlCmd.Dispose()

    End Function
    'Funkcja sprawdza czy baza jest w danej chwulei dostępna dla połaczeń
    'Uwaga1: - odporne na niedostępność SQL-a i innych dziwnych rzeczy, nie powoduje zawieszeń i restartów
    'Uwaga 2: - robi sprawdzenie zawsze, wymaga adekwatnego rozmieszczania.... *1 i *2
    Public Function CzyBazaJestDostepna() As Boolean
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        CzyBazaJestDostepna = True
        Dim otwarte As Boolean = False
        Try
            ' Looks up an empty key only to prove that the server accepts a connection and runs a
            ' query; the result is ignored, and any exception, including a timeout on Open,
            ' returns False.
            cmd.CommandText = "Select wartosc from konfiguracja where klucz=''"
            cmd.Connection = Me.ConnectionObject
            cmd.Connection.Open()  '(*1)
            otwarte = True
            cmd.ExecuteScalar() '(*2)
            cmd.Connection.Close()
        Catch ex As Exception
            CzyBazaJestDostepna = False
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
        Return CzyBazaJestDostepna
    End Function
    Public Function CzyBazaZawieraOkresBilansowy() As Boolean
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        CzyBazaZawieraOkresBilansowy = True
        cmd.CommandText = "select dbo.fk_czy_baza_zawiera_okres_bilansowy() "
        cmd.Connection = Me.ConnectionObject()
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' The scalar is compared with 0 late-bound; on any failure the method returns True, so
            ' an unreachable database is treated as containing a balance period.
            CzyBazaZawieraOkresBilansowy = cmd.ExecuteScalar > 0
            cmd.Connection.Close()
        Catch ex As Exception
            CzyBazaZawieraOkresBilansowy = True
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
        Return CzyBazaZawieraOkresBilansowy
    End Function
    'Funkcja zwraca prawdę gdy konto o zadanym Id ma jakikolwiek wpis w tabeli zapisy
    Public Function CzyKontoPosiadaZapisy(ByVal pom_id_okres_bilansowy As Integer, ByVal pom_id_konto As Integer) As Boolean
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim par As SqlParameter
        CzyKontoPosiadaZapisy = True
        cmd.CommandText = "select dbo.fk_czy_konto_posiada_zapisy(@par_id_okres_bilansowy,@par_id_konto)"
        cmd.Connection = Me.ConnectionObject
        par = New SqlParameter("@par_id_okres_bilansowy", SqlDbType.Int)
        par.Value = pom_id_okres_bilansowy
        cmd.Parameters.Add(par)
        par = New SqlParameter("@par_id_konto", SqlDbType.Int)
        par.Value = pom_id_konto
        cmd.Parameters.Add(par)
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' Any nonzero result means the account has entries; errors also return True, so
            ' callers treat the account as in use.
            CzyKontoPosiadaZapisy = cmd.ExecuteScalar <> 0
            cmd.Connection.Close()
        Catch ex As Exception
            CzyKontoPosiadaZapisy = True
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
        Return CzyKontoPosiadaZapisy
    End Function
    'Funkcja zwracająca prawdę, gdy okres bilansowy jest otwarte. w przeciwnym razie fałsz
    Public Function CzyOkresBilansowyJestOtwarty(ByVal pom_id_okres_bilansowy As Integer) As Boolean
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim par As SqlParameter
        CzyOkresBilansowyJestOtwarty = True
        cmd.CommandText = "select dbo.fk_czy_okres_bilansowy_jest_otwarty(@par_id_okres_bilansowy) "
        cmd.Connection = Me.ConnectionObject
        par = New SqlParameter("@par_id_okres_bilansowy", SqlDbType.Int)
        par.Value = pom_id_okres_bilansowy
        cmd.Parameters.Add(par)
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' Nonzero means the period is open; errors also return True.
            CzyOkresBilansowyJestOtwarty = cmd.ExecuteScalar <> 0
            cmd.Connection.Close()
        Catch ex As Exception
            CzyOkresBilansowyJestOtwarty = True
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
        Return CzyOkresBilansowyJestOtwarty
    End Function
    'Funkcja zwracająca prawdę wtedy i tylko wtedy, gdy konto o określonym numerze istnieje tylko raz
    Public Function CzyKontoIstnieje(ByVal pom_id_okres_bilansowy As Integer, ByVal pom_konto As String) As Boolean
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim par As SqlParameter
        CzyKontoIstnieje = True
        cmd.CommandText = "select dbo.fk_czy_konto_istnieje(@par_id_okres_bilansowy,@par_konto) "
        cmd.Connection = Me.ConnectionObject
        par = New SqlParameter("@par_id_okres_bilansowy", SqlDbType.Int)
        par.Value = pom_id_okres_bilansowy
        cmd.Parameters.Add(par)
        par = New SqlParameter("@par_konto", SqlDbType.VarChar, 15)
        par.Value = pom_konto
        cmd.Parameters.Add(par)
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' Only a result of exactly 1 counts, so 2 gives False here and True in
            ' CzyKilkaKontIstnieje. The True default is always overwritten, and an error yields
            ' False.
            CzyKontoIstnieje = cmd.ExecuteScalar = 1
            cmd.Connection.Close()
        Catch ex As Exception
            CzyKontoIstnieje = False
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
    End Function
    'Funkcja zwracająca prawdę wtedy i tylko wtedy, gdy konto o określonym numerze istnieje więcej niż 1 raz
    Public Function CzyKilkaKontIstnieje(ByVal pom_id_okres_bilansowy As Integer, ByVal pom_konto As String) As Boolean
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim par As SqlParameter
        CzyKilkaKontIstnieje = True
        cmd.CommandText = "select dbo.fk_czy_kilka_kont_istnieje(@par_id_okres_bilansowy,@par_konto) "
        cmd.Connection = Me.ConnectionObject
        par = New SqlParameter("@par_id_okres_bilansowy", SqlDbType.Int)
        par.Value = pom_id_okres_bilansowy
        cmd.Parameters.Add(par)
        par = New SqlParameter("@par_konto", SqlDbType.VarChar, 15)
        par.Value = pom_konto
        cmd.Parameters.Add(par)
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' Strictly greater than 1, so a count of 1 gives False here and True in
            ' CzyKontoIstnieje; errors give False.
            CzyKilkaKontIstnieje = cmd.ExecuteScalar > 1
            cmd.Connection.Close()
        Catch ex As Exception
            CzyKilkaKontIstnieje = False
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
    End Function
    'Funkcja zwraca nazwę konta
    'Uwaga: w razie wystąpienia problemu zwraca DBNull
    'Uwaga2: w razie wystąpienia przypadku uzwględniającego jakąkolwiek niejednoznaczność zwraca null
    Public Function Podaj_nazwe_konta(ByVal pom_id_okres_bilansowy As Integer, ByVal pom_konto As String) As Object
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim par As SqlParameter
        cmd.CommandText = "select dbo.fk_podaj_nazwe_konta(@par_id_okres_bilansowy,@par_konto) "
        cmd.Connection = Me.ConnectionObject
        par = New SqlParameter("@par_id_okres_bilansowy", SqlDbType.Int)
        par.Value = pom_id_okres_bilansowy
        cmd.Parameters.Add(par)
        par = New SqlParameter("@par_konto", SqlDbType.VarChar, 15)
        par.Value = pom_konto
        cmd.Parameters.Add(par)
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' Returns the raw scalar, so callers must test for Nothing and DBNull.Value before
            ' converting; an SQL NULL and a failure both arrive as DBNull.Value.
            Podaj_nazwe_konta = cmd.ExecuteScalar()
            cmd.Connection.Close()
        Catch ex As Exception
            Podaj_nazwe_konta = DBNull.Value
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
        Return Podaj_nazwe_konta
    End Function
    'Funkcja zwraca Id konta jak obiekt
    'Uwaga1: w razie wystąpienia problemu zwraca DBNull
    'Uwaga2: w razie wystąpienia przypadku uzwględniającego jakąkolwiek niejednoznaczność zwraca null
    Public Function Podaj_id_konta(ByVal pom_id_okres_bilansowy As Integer, ByVal pom_konto As String) As Object
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim par As SqlParameter
        cmd.CommandText = "select dbo.fk_podaj_id_konta(@par_id_okres_bilansowy,@par_konto) "
        cmd.Connection = Me.ConnectionObject
        par = New SqlParameter("@par_id_okres_bilansowy", SqlDbType.Int)
        par.Value = pom_id_okres_bilansowy
        cmd.Parameters.Add(par)
        par = New SqlParameter("@par_konto", SqlDbType.VarChar, 15)
        par.Value = pom_konto
        cmd.Parameters.Add(par)
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' Stays an Object, so the id comes back boxed in whatever type the SQL function
            ' returns; convert it only after the DBNull check.
            Podaj_id_konta = cmd.ExecuteScalar()
            cmd.Connection.Close()
        Catch ex As Exception
            Podaj_id_konta = DBNull.Value
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
        Return Podaj_id_konta
    End Function
    'Funkcja zwraca ostatni nadany numer dokumentu w okresie roboczym i dzienniku
    'Uwaga1: w razie wystąpienia problemu zwraca DBNull
    'Uwaga2: w razie wystąpienia przypadku uzwględniającego jakąkolwiek niejednoznaczność zwraca null
    Public Function PodajOstatniNumerDokumentu(ByVal pom_id_okres As Integer, ByVal pom_id_dziennik As Integer) As Object
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim par As SqlParameter
        cmd.CommandText = "select dbo.fk_podaj_ostatni_numer_dokumentu(@par_id_okres,@par_id_dziennik) "
        cmd.Connection = Me.ConnectionObject
        par = New SqlParameter("@par_id_okres", SqlDbType.Int)
        par.Value = pom_id_okres
        cmd.Parameters.Add(par)
        par = New SqlParameter("@par_id_dziennik", SqlDbType.Int)
        par.Value = pom_id_dziennik
        cmd.Parameters.Add(par)
        Dim otwarte As Boolean = False
        Try
            cmd.Connection.Open()
            otwarte = True
            ' Same raw-scalar contract as Podaj_id_konta: test for DBNull.Value before treating
            ' the value as a number.
            PodajOstatniNumerDokumentu = cmd.ExecuteScalar()
            cmd.Connection.Close()
        Catch ex As Exception
            PodajOstatniNumerDokumentu = DBNull.Value
        Finally
            If otwarte Then cmd.Connection.Close()
        End Try
        cmd.Dispose()
        Return PodajOstatniNumerDokumentu
    End Function

    Public Function GetStawkiVat() As List(Of StawkaVat)
        Dim conn = ConnectionObject()
        Dim adapter = New SqlDataAdapter("Select id_stawka_vat,opis, kod, stawka_vat from stawki_vat", conn)
        Dim stawkiVatTbl = New DataTable()
        ' Fill opens and closes the shared connection itself; there is no error handling, so
        ' connection and query errors reach the caller.
        adapter.Fill(stawkiVatTbl)
        ' Each row becomes one StawkaVat with description, id and rate; a NULL in any of these
        ' three columns makes its cast throw.
        Return (From row In stawkiVatTbl.Rows.OfType(Of DataRow)()
                Select New StawkaVat() With {
                        .Opis = CStr(row("opis")),
                        .Id = CInt(row("id_stawka_vat")),
                        .Stawka = CDec(row("stawka_vat"))
                        }
               ).ToList()
    End Function

    ''' <summary>
    ''' Writes one document's KSeF number in its own transaction; on failure it rolls back, closes
    ''' the connection and rethrows, so the caller sees the error. idDokument is only read, even
    ''' though it is ByRef.
    ''' </summary>
    Public Sub UpdateKsefNumber(ByRef idDokument As Integer, ByVal nrKsef As String)
        Dim sQuery As String = "update dokumenty set numer_ksef = @numer_ksef where id_dokument = @id_dokument"

        Dim conn As SqlConnection = ConnectionObject()
        Dim cmd As SqlCommand = New SqlCommand(sQuery, conn)
        Dim param1 As SqlParameter
        param1 = New SqlParameter("@numer_ksef", SqlDbType.NVarChar)
        cmd.Parameters.Add(param1)
        param1.Direction = ParameterDirection.Input
        param1.Value = nrKsef
        param1.Size = 40
        Dim param2 As SqlParameter
        param2 = New SqlParameter("@id_dokument", SqlDbType.Int)
        cmd.Parameters.Add(param2)
        param2.Direction = ParameterDirection.Input
        param2.Value = idDokument
        ' Open sits outside the Try, so a connection failure propagates directly with no
        ' transaction to roll back.
        conn.Open()
        Dim sqlTran As SqlTransaction
        sqlTran = conn.BeginTransaction
        cmd.Transaction = sqlTran
        Try
            cmd.ExecuteNonQuery()
            sqlTran.Commit()
            conn.Close()
        Catch ex As Exception
            sqlTran.Rollback()
            conn.Close()
            Throw ex
        End Try
    End Sub

    Public Function KSeF_konwertuj_fakture(ByRef sourceKsef As String, ByVal nrKsef As String) As String
        ' The normalized XML is written back through ByRef before the procedure runs, so the
        ' caller's variable holds the re-encoded text even when the procedure later fails.
        sourceKsef = KonwertujXml(sourceKsef)
        Dim conn As SqlConnection = ConnectionObject()
        Dim sQuery As String = "exec KSeF_konwertuj_fakture @faktura_ksef, @nrKsef, @dp output "
        Dim cmd As SqlCommand = New SqlCommand(sQuery, conn)
        Dim param1 As SqlParameter
        param1 = New SqlParameter("@faktura_ksef", SqlDbType.NVarChar)
        cmd.Parameters.Add(param1)
        param1.Direction = ParameterDirection.Input
        param1.Value = sourceKsef
        ' Size -1 maps to nvarchar(max), so the whole invoice is passed without a length limit;
        ' the @dp output parameter uses the same size.
        param1.Size = -1
        Dim param2 As SqlParameter
        param2 = New SqlParameter("@nrKsef", SqlDbType.NVarChar)
        cmd.Parameters.Add(param2)
        param2.Direction = ParameterDirection.Input
        param2.Value = nrKsef
        param2.Size = 250

        Dim param_wyj As SqlParameter
        param_wyj = New SqlParameter("@dp", SqlDbType.NVarChar)
        param_wyj.Direction = ParameterDirection.Output
        param_wyj.Size = -1
        cmd.Parameters.Add(param_wyj)

        conn.Open()
        Dim sqlTran As SqlTransaction
        sqlTran = conn.BeginTransaction
        cmd.Transaction = sqlTran
        Try
            cmd.ExecuteNonQuery()
            sqlTran.Commit()
            conn.Close()
        Catch ex As Exception
            sqlTran.Rollback()
            conn.Close()
            Throw ex
        End Try
        ' Read after the commit; the procedure's output text becomes the method result.
        Return CStr(param_wyj.Value)

    End Function

    ''' <summary>
    ''' Parses the text with external resolution disabled, writes it back out as ISO-8859-1 and
    ''' decodes the bytes with the same encoding, so the result carries a matching encoding
    ''' declaration; malformed input throws XmlException.
    ''' </summary>
    Public Function KonwertujXml(ByVal sourceXml As String) As String
        Dim xmldoc = New XmlDocument()
        ' With no resolver, any DTD or external entity the document references is not fetched.
        xmldoc.XmlResolver = Nothing
        xmldoc.Load(New StringReader(sourceXml))
        Using mStream = New MemoryStream()
            Dim xmlWriterSet = New XmlWriterSettings()
            ' Characters outside ISO-8859-1 in text content are written as numeric character
            ' references, so the round trip through bytes keeps that text.
            Dim enc As Encoding = Encoding.GetEncoding("ISO-8859-1")
            xmlWriterSet.Encoding = enc
            Dim xmlTextWriter As XmlWriter = XmlWriter.Create(mStream, xmlWriterSet)
            xmldoc.Save(xmlTextWriter)
            Return enc.GetString(mStream.ToArray())
        End Using
    End Function

    ''' <summary>
    ''' Returns the nip of the account with this number; a missing account returns Nothing, while a
    ''' NULL nip throws when converted and is rethrown. Open precedes the Try, so a failed Open
    ''' skips the Finally close.
    ''' </summary>
    Friend Function GetNipByKontoName(ByVal konto As String) As String
        Dim conn As SqlConnection = ConnectionObject()
        Dim cmd As SqlCommand = New SqlCommand(" Select nip from konta where konto = @konto")
        Dim param1 = New SqlParameter("konto", SqlDbType.NVarChar)
        param1.Value = konto

        cmd.Parameters.Add(param1)
        conn.Open()
        cmd.Connection = conn
        Try
            GetNipByKontoName = cmd.ExecuteScalar()
        Catch ex As Exception
            Throw ex
        Finally
            conn.Close()
        End Try
    End Function

End Class
