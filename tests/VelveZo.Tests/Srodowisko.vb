Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as the tests start it: the shipped connection profile pointed at the test
''' database (made fresh by test.sh), signed in as the seeded administrator, the main window
''' created, and the fiscal year 2026 with its months.
''' </summary>
Public Module Srodowisko
    Public ReadOnly BazaTestowa As String = If(Environment.GetEnvironmentVariable("VELVEZO_TEST_DB"), "velvezo_test")
    Public Const RokPracy As Integer = 2026
    Private bUruchomiony As Boolean
    ' A control of the test thread's window loop, through which another thread posts to it.
    Private ReadOnly poczta As Control = UtworzPoczte()

    Private Function UtworzPoczte() As Control
        Dim c As New Control
        c.CreateControl()
        Dim uchwyt = c.Handle
        Return c
    End Function

    Public Sub Uruchom()
        If bUruchomiony Then Return
        Dim konf As Konfiguracja = New Konfiguracja().LadujKolekcjeKonfiguracjiZPlikuXML()(1)
        konf.InitialCatalog = BazaTestowa
        Stan.oBazaDanych.UserID = "admin"
        Stan.oBazaDanych.Password = "admin"
        Stan.oBazaDanych.IntegratedSecurity = "NO"
        Stan.oBazaDanych.LadujKonfiguracje(konf)
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Stan.oMdiForm = New FormVelveZo()
        ' As the start-up does once a fiscal year exists.
        Stan.oMdiForm.MenuStrip.Enabled = True
        Stan.oMdiForm.ToolStrip.Enabled = True
        bUruchomiony = True
    End Sub

    ''' <summary>
    ''' Signed in again as the seeded administrator, after a test signed in as another login.
    ''' </summary>
    Public Sub ZalogujAdmina()
        Stan.oBazaDanych.UserID = "admin"
        Stan.oBazaDanych.Password = "admin"
        Stan.oBazaDanych.ConnectionReset()
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
    End Sub

    ''' <summary>
    ''' The program started as its user starts it: the shipped profile pointed at the test
    ''' database, no year or month chosen yet, signed in as admin and the year ob chosen. akcja gets
    ''' the main window and the texts of the start's message boxes; then the profile, the window
    ''' and the chosen period are put back.
    ''' </summary>
    Public Sub ZProgramem(ByVal ob As Integer, ByVal akcja As Action(Of FormVelveZo, List(Of String)))
        Dim plik = IO.Path.Combine(My.Application.Info.DirectoryPath, "Konfiguracja.xml")
        Dim profil = IO.File.ReadAllText(plik)
        Dim poprzednie = {Stan.id_okres_bilansowy, Stan.id_okres}
        Dim testowe = Stan.oMdiForm
        Dim program As New FormVelveZo
        Stan.id_okres_bilansowy = 0
        Stan.id_okres = 0
        Try
            IO.File.WriteAllText(plik, profil.Replace("InitialCatalog=""velvezo""", "InitialCatalog=""" & BazaTestowa & """"))
            Dim teksty = Obsluz(Sub() program.Show(), okno:=
                Sub(f)
                    Dim logowanie = TryCast(f, FormLogin)
                    If logowanie Is Nothing Then
                        CType(f, FormOkresWybor).MyComboBoxWyborOkresuBilansowego.SelectedValue = ob
                        CType(f, FormOkresWybor).ButtonOK.PerformClick()
                        Return
                    End If
                    logowanie.MyMaskedTextBoxUzytkownik.Text = "admin"
                    logowanie.MyMaskedTextBoxHaslo.Text = "admin"
                    logowanie.ButtonOK.PerformClick()
                End Sub)
            akcja(program, teksty)
        Finally
            IO.File.WriteAllText(plik, profil)
            Obsluz(Sub() program.Dispose())
            Stan.oMdiForm = testowe
            Stan.id_okres_bilansowy = poprzednie(0)
            Stan.id_okres = poprzednie(1)
        End Try
    End Sub

    ''' <summary>
    ''' Signed in, with the fiscal year 2026 and its months, and January chosen.
    ''' </summary>
    Public Sub UruchomZRokiem()
        Stan.id_okres_bilansowy = RokBilansowy(RokPracy)
        Stan.nazwa_okresu_bilansowego = RokPracy.ToString()
        Stan.id_okres = CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = 1", Stan.id_okres_bilansowy))
        Stan.nazwa_okresu = CStr(Wartosc("SELECT nazwa_okresu FROM okresy WHERE id_okres = @p0", Stan.id_okres))
    End Sub

    ''' <summary>
    ''' The id of the fiscal year rok, created with its months when the database has none.
    ''' </summary>
    Public Function RokBilansowy(ByVal rok As Integer) As Integer
        Uruchom()
        Dim id = Wartosc("SELECT id_okres_bilansowy FROM okresy_bilansowe WHERE rok_od = @p0", rok)
        If id Is Nothing Then
            Dim lata As New DataSetOkresyTableAdapters.okresy_bilansoweTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
            id = lata.fk_utworz_okres_bilansowy(rok).Value
        End If
        Return CInt(id)
    End Function

    ''' <summary>
    ''' Runs akcja on this thread while every modal window it opens is handled: a message box is
    ''' answered with odpowiedz (Yes, else OK) and its text kept; any other window is handed to
    ''' okno, which fills it and closes it. Returns the texts of the message boxes in order.
    ''' </summary>
    Public Function Obsluz(ByVal akcja As Action, Optional ByVal odpowiedz As DialogResult = DialogResult.Yes,
                           Optional ByVal okno As Action(Of Form) = Nothing) As List(Of String)
        Dim teksty As New List(Of String)
        Dim obsluzone As New HashSet(Of Form)
        Dim zegar As New Timer With {.Interval = 100}
        AddHandler zegar.Tick,
            Sub()
                ' Only the top modal window is handled, one a tick: the ones beneath it wait for it.
                Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                If f Is Nothing OrElse obsluzone.Contains(f) Then Return
                Dim typ As Type = f.GetType()
                If typ.Name = "MessageBoxForm" Then
                    obsluzone.Add(f)
                    Dim wartosc = Function(nazwa As String) typ.GetField(nazwa, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                    teksty.Add(CStr(wartosc("msgbox_text")))
                    Dim przyciski As MessageBoxButtons = wartosc("msgbox_buttons")
                    If przyciski = MessageBoxButtons.OK Then
                        f.DialogResult = DialogResult.OK
                    ElseIf przyciski = MessageBoxButtons.YesNo OrElse przyciski = MessageBoxButtons.YesNoCancel Then
                        f.DialogResult = odpowiedz
                    Else
                        f.DialogResult = IIf(odpowiedz = DialogResult.No, DialogResult.Cancel, DialogResult.OK)
                    End If
                ElseIf okno IsNot Nothing Then
                    obsluzone.Add(f)
                    okno(f)
                End If
            End Sub
        ' A window left open (its handling did not close it, or it opened while a handler above runs
        ' and no tick comes): after half a minute a thread asks the window loop to close the top
        ' one, so the test fails instead of hanging.
        Dim gorne As Form = Nothing
        Dim straz As New Threading.Timer(
            Sub()
                Try
                poczta.BeginInvoke(CType(
                    Sub()
                        Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                        If f IsNot Nothing AndAlso f Is gorne Then
                            teksty.Add("Zawieszone okno: " & f.GetType().Name)
                            f.DialogResult = IIf(f.GetType().Name = "MessageBoxForm", DialogResult.OK, DialogResult.Cancel)
                        End If
                        gorne = f
                    End Sub, MethodInvoker))
                Catch ex As Exception
                End Try
            End Sub, Nothing, 30000, 30000)
        zegar.Start()
        Try
            akcja()
        Finally
            straz.Dispose()
            zegar.Stop()
            zegar.Dispose()
        End Try
        Return teksty
    End Function

    ''' <summary>
    ''' Shows the form (its Load runs), runs akcja with the message boxes answered, closes the form.
    ''' </summary>
    Public Function NaFormularzu(Of T As Form)(ByVal formularz As T, ByVal akcja As Action(Of T),
                                              Optional ByVal odpowiedz As DialogResult = DialogResult.Yes,
                                              Optional ByVal okno As Action(Of Form) = Nothing) As List(Of String)
        Dim teksty = Obsluz(Sub() formularz.Show(), odpowiedz, okno)
        Try
            teksty.AddRange(Obsluz(Sub() akcja(formularz), odpowiedz, okno))
        Finally
            formularz.Dispose()
        End Try
        Return teksty
    End Function

    ''' <summary>
    ''' The text the main window's status strip shows.
    ''' </summary>
    Public Function TekstInfo() As String
        Dim etykieta = GetType(StatusStripInfo).GetProperty("ToolStripStatusLabel", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return CType(etykieta.GetValue(Stan.oMdiForm.Info), ToolStripStatusLabel).Text
    End Function

    ''' <summary>
    ''' One value read straight from the test database, to check what a job wrote.
    ''' </summary>
    Public Function Wartosc(ByVal sql As String, ParamArray parametry() As Object) As Object
        Using polaczenie As New SqlClient.SqlConnection(Stan.oBazaDanych.ConnectionString())
            polaczenie.Open()
            Using polecenie As New SqlClient.SqlCommand(sql, polaczenie)
                For i As Integer = 0 To parametry.Length - 1
                    polecenie.Parameters.AddWithValue("@p" & i, parametry(i))
                Next
                Return polecenie.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
