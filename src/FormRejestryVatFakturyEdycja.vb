''' <summary>
''' Edits one invoice header in the purchase or sales VAT register together with its VAT lines, one
''' line per rate. The constructor checks that the ids fit the chosen mode. Form_Load connects the
''' table adapters and reads the user's permissions, then either loads an existing invoice or
''' prepares a new header row, with defaults supplied by a PobierzNaglowek listener. The open or
''' closed state of the period, the problemy flag and the edit permission together decide which
''' controls can be used. Entering the grid saves the header through Zapisz_naglowek, which raises
''' ZmienionoNaglowek and turns a new invoice into a modified one. Each grid line is written to the
''' database as soon as it is saved or deleted, and F8 replaces all lines with the summaries of the
''' owner's XML document.
''' </summary>
Public Class FormRejestryVatFakturyEdycja

    ''' <summary>
    ''' Form key sent with the user id to fk_uprawnienia_do_formularza when Form_Load reads the
    ''' permissions.
    ''' </summary>
    Private sygnatura As String = "REJESTRY_VAT_ZAKUPU_SPRZEDAZY"
    ''' <summary>
    ''' Starts as a fresh object, so Ustaw_formularz and Ustaw_klawisze have something to read even
    ''' when Form_Load never replaces it (bad parameters or a failed connection).
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia = New Funkcje.Uprawnienia


    ''' <summary>
    ''' Tells Ustaw_klawisze whether the navigator actions follow the edit rules (Odblokowane) or
    ''' whether everything except ESC is switched off (Zablokowane).
    ''' </summary>
    Private Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Ids received by the constructor. Form_Load may still change id_faktura, typ_rejestru and
    ''' id_rejestr, and typ_rejestru = -1 means the register type is not known until a register is
    ''' chosen in MyComboBoxRejestr.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private id_rejestr As Integer = 0
    Private typ_rejestru As Integer = 0
    Private id_faktura As Integer = 0
    Private id_dokument As Integer = 0
    ''' <summary>
    ''' Modyfikacja edits the invoice id_faktura, and Wprowadzanie creates a new one. Nieokreslony
    ''' means the invoice is looked up from id_dokument in Form_Load, which then switches to one of
    ''' the other two modes.
    ''' </summary>
    Public Enum TrybEdycji
        Modyfikacja = 1
        Wprowadzanie = 2
        Nieokreslony = 3
    End Enum
    ''' <summary>
    ''' Switches from Wprowadzanie to Modyfikacja after the first successful header save, so later
    ''' saves update the same row.
    ''' </summary>
    Private Tryb As TrybEdycji

    ''' <summary>
    ''' Account picker supplied by the caller. It is reused each time the typed account text needs
    ''' choosing from a list.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz = Nothing

    ''' <summary>
    ''' When set, entering the data2 or data3 picker copies data1 into it once. Form_Load clears
    ''' both flags for a new invoice.
    ''' </summary>
    Private UstawData2 As Boolean = False
    Private UstawData3 As Boolean = False

    ''' <summary>
    ''' Starts True, so the form stays read-only unless Form_Load reads the period state. When True,
    ''' the header shows "ARCHIWUM".
    ''' </summary>
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' Set by the constructor for inconsistent parameters and by any database failure in Form_Load
    ''' or during account validation. While True, editing is locked, and closing skips the
    ''' unsaved-lines question.
    ''' </summary>
    Private problemy As Boolean = False

    ''' <summary>
    ''' ZmienionoNaglowek is raised after each header write, carrying the saved values.
    ''' PobierzNaglowek is raised while a new invoice is being prepared, so a listener can fill in
    ''' the number, dates and account.
    ''' </summary>
    Public Event ZmienionoNaglowek As ZmienionoNaglowekEventHandler
    Public Event PobierzNaglowek As PobierzNaglowekEventHandler

#Region "Konstruktor"

    ''' <summary>
    ''' Only stores the parameters and accumulates problemy with Or, so any one broken rule is
    ''' enough. For example, Wprowadzanie with par_id_faktura = 5 sets it, and Nieokreslony needs a
    ''' non-zero document id with a zero invoice id and a zero register type. Form_Load then shows
    ''' an error instead of loading anything.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, _
                   ByVal par_id_okres As Integer, _
                   ByVal par_id_rejestr As Integer, _
                   ByVal par_typ_rejestru As Integer, _
                   ByVal par_id_faktura As Integer, _
                   ByVal par_id_dokument As Integer, _
                   ByVal par_Tryb As TrybEdycji, _
                   ByVal par_FormKontaWykaz As FormKontaWykaz)
        MyBase.New()

        'Inicjowanie komponentów:
        Me.InitializeComponent()

        ' Turns on the standard Click and DoubleClick behaviour for the form itself.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        'Konstruktor:

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        id_rejestr = par_id_rejestr
        typ_rejestru = par_typ_rejestru
        id_faktura = par_id_faktura
        id_dokument = par_id_dokument
        Tryb = par_Tryb
        oFormKontaWykaz = par_FormKontaWykaz

        'Sprawdzenie spójności danych:
        problemy = problemy Or (Tryb = TrybEdycji.Modyfikacja And id_faktura = 0)
        problemy = problemy Or (Tryb = TrybEdycji.Modyfikacja And typ_rejestru = 0)

        problemy = problemy Or (Tryb = TrybEdycji.Wprowadzanie And id_faktura <> 0)
        problemy = problemy Or (Tryb = TrybEdycji.Wprowadzanie And typ_rejestru = 0)

        problemy = problemy Or (Tryb = TrybEdycji.Nieokreslony And id_dokument = 0)
        problemy = problemy Or (Tryb = TrybEdycji.Nieokreslony And id_faktura <> 0)
        problemy = problemy Or (Tryb = TrybEdycji.Nieokreslony And typ_rejestru <> 0)

        problemy = problemy Or (id_okres_bilansowy = 0)
        problemy = problemy Or (id_okres = 0)

    End Sub
#End Region

#Region "Ładowanie danych"

    ''' <summary>
    ''' Every adapter gets the shared connection first, even when the parameters were rejected.
    ''' Ustaw_formularz, Ustaw_klawisze, Ustaw_focus and Wyswietl_sumy at the end always run, so the
    ''' form opens read-only after bad parameters or a failed load.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_rejestryTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        FakturyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        VatTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        Fk_wspolne_stawki_vatTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        If problemy = False Then
            Try
                Funkcje.Message_Connecting()
                ' Permissions are read first. Without przegladanie nothing is loaded, and the form
                ' shows only its empty layout.
                uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

                If uprawnienia.przegladanie = True Then
                    ' Resolves the undetermined mode. An invoice already tied to the document is
                    ' opened for modification, using that invoice's register type. Otherwise a new
                    ' invoice starts with type -1, and its register is taken from the last saved
                    ' header kept in Stan. When no header is kept, Przepisz ignores Nothing,
                    ' id_rejestr stays 0, and the constructor value remains.
                    If Tryb = TrybEdycji.Nieokreslony Then
                        Dim id = CInt(FakturyTableAdapter.ScalarQuery_podaj_id_faktura(id_dokument))
                        If id > 0 Then
                            id_faktura = id
                            typ_rejestru = CInt(FakturyTableAdapter.ScalarQuery_podaj_typ_rejestru(id_faktura))
                            Tryb = TrybEdycji.Modyfikacja
                        Else
                            id_faktura = 0
                            typ_rejestru = -1
                            Tryb = TrybEdycji.Wprowadzanie

                            Dim Args As New NaglowekEventArgs
                            Args.Przepisz(Stan.oDomyslnyNaglowekRejestru)
                            If Args.id_rejestr > 0 Then id_rejestr = Args.id_rejestr
                        End If
                    End If

                    Fk_wspolne_okresyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
                    Fk_wspolne_stawki_vatTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_stawki_vat)
                    ' The register list is limited to this balance period and register type, and
                    ' typ_rejestru is passed on unchanged, including -1.
                    Fk_wspolne_rejestryTableAdapter.FillBy__id_okres_bilansowy__typ_rejestru(Me.DataSetWspolne.fk_wspolne_rejestry, id_okres_bilansowy, typ_rejestru)

                    ' The period state is read before Ustaw_formularz runs, because every Enabled
                    ' rule there depends on zamkniety.
                    zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu(id_okres)

                    If Tryb = TrybEdycji.Modyfikacja Then
                        ' Rows(0) assumes both fills found a row. An empty result throws, and the
                        ' Catch below marks problemy, which leaves the form read-only.
                        FakturyTableAdapter.FillBy_id_faktura(Me.DataSetRejestryVAT.faktury, id_faktura)
                        Dim oRowFaktura As DataSetRejestryVAT.fakturyRow = CType(Me.DataSetRejestryVAT.faktury.Rows(0), DataSetRejestryVAT.fakturyRow)
                        Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__id_konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, oRowFaktura.id_konto)
                        Dim oRowKonta As DataSetWspolne.fk_wspolne_kontaRow = CType(Me.DataSetWspolne.fk_wspolne_konta.Rows(0), DataSetWspolne.fk_wspolne_kontaRow)
                        MyMaskedTextBoxKonto.Text = oRowKonta.konto

                        VatTableAdapter.FillBy_id_faktura(Me.DataSetRejestryVAT.vat, id_faktura)
                        ' New lines added in the grid take this invoice id by default.
                        Me.DataSetRejestryVAT.vat.id_fakturaColumn.DefaultValue = id_faktura
                    ElseIf Tryb = TrybEdycji.Wprowadzanie Then
                        UstawData2 = False
                        UstawData3 = False

                        ' Column defaults are picked up by FakturyBindingSource.AddNew below, so
                        ' the new header row starts with the period, settlement period, register
                        ' and, when given, the document.
                        Me.DataSetRejestryVAT.faktury.id_okresColumn.DefaultValue = id_okres
                        Me.DataSetRejestryVAT.faktury.id_okres_rozliczeniaColumn.DefaultValue = id_okres
                        Me.DataSetRejestryVAT.faktury.id_rejestrColumn.DefaultValue = id_rejestr
                        If id_dokument <> 0 Then
                            Me.DataSetRejestryVAT.faktury.id_dokumentColumn.DefaultValue = id_dokument
                        End If

                        ' All three dates start as today, so they stay today when no listener
                        ' changes them.
                        Dim aArgs As New NaglowekEventArgs
                        aArgs.data1 = Today
                        aArgs.data2 = aArgs.data1
                        aArgs.data3 = aArgs.data1
                        RaiseEvent PobierzNaglowek(Me, aArgs)

                        Me.DataSetRejestryVAT.faktury.numer_fakturyColumn.DefaultValue = aArgs.numer_faktury
                        Me.DataSetRejestryVAT.faktury.dotyczy_fakturyColumn.DefaultValue = ""
                        Me.DataSetRejestryVAT.faktury.data1Column.DefaultValue = aArgs.data1
                        Me.DataSetRejestryVAT.faktury.data2Column.DefaultValue = aArgs.data3
                        Me.DataSetRejestryVAT.faktury.data3Column.DefaultValue = aArgs.data2
                        ' The account default and its visible text are used only when the listener
                        ' supplied a positive account id. Otherwise the account box stays empty
                        ' and must be filled in before the header can be saved.
                        If aArgs.id_konto > 0 Then
                            Me.DataSetRejestryVAT.faktury.id_kontoColumn.DefaultValue = aArgs.id_konto
                            Me.MyMaskedTextBoxKonto.Text = aArgs.konto

                        End If


                        ' Creates the header row in the Added state. It reaches the database only
                        ' through Zapisz_naglowek.
                        FakturyBindingSource.AddNew()
                    End If
                Else
                    Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
                End If

                ' Cleared only on success, because the Catch shows the not-connected message
                ' instead.
                Funkcje.Message_Clear()
            Catch ex As Exception
                problemy = True
                Funkcje.Message_NotConnected()
            End Try

        Else
            Funkcje.MessageBox_Error("Nieprawidłowe parametry")
        End If

        Ustaw_formularz()
        Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
        Ustaw_focus()
        Wyswietl_sumy()
    End Sub
#End Region

#Region "Ustawienie kolorów / danych / właściwości  formatki"
    ''' <summary>
    ''' The labels and the visibility of data3 depend on the register type. For type -1 neither
    ''' branch runs, and the layout stays as designed until register validation calls this method
    ''' again. Each editing control is enabled only when the period is open, problemy is False and
    ''' the user may edit. The grid's ReadOnly is the inverse of that rule.
    ''' </summary>
    Private Sub Ustaw_formularz()

        'Ukrycie kontrolek:
        Me.MyMaskedTextBoxId_konto.Visible = False ' Konto kontrahenta

        If typ_rejestru = Stale.TypRejestru.Dokumenty_zakupu Then
            Me.Text = "Rejestry VAT zakupu"
            Me.LabelData2.Text = "Data dst. :"
            Me.LabelData3.Text = "Data wpływu :"

            LabelData3.Visible = True
            MyDataTimePickerData3.Visible = True
        ElseIf typ_rejestru = Stale.TypRejestru.Dokumenty_sprzedazy Then
            Me.Text = "Rejestry VAT sprzedaży"
            Me.LabelData2.Text = "Data dst. :"
            Me.LabelData3.Text = ""

            LabelData3.Visible = False
            MyDataTimePickerData3.Visible = False
        End If

        'Wyświetlanie nazwy okresu:
        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        'Ustawianie właściwości zablokowania kontrolek:
        GridMyDataGridView.ReadOnly = zamkniety Or problemy Or uprawnienia.edycja = False
        GridMyDataGridView.AllowUserToAddRows = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        GridMyDataGridView.AllowUserToDeleteRows = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))

        MyComboBoxRejestr.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        MyMaskedTextBoxNumer_pozycji.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        MyMaskedTextBoxKonto.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        MyStringBoxNumer_faktury.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        MyStringBoxDotyczy_faktury.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        MyDataTimePickerData1.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        MyDataTimePickerData2.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        MyDataTimePickerData3.Enabled = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))

        MyComboBoxMiesiac.SelectedValue = id_okres

    End Sub

    ''' <summary>
    ''' ESC is always available, so a read-only form can still be left. DEL, INS, F10 and F8 follow
    ''' the same edit rule as Ustaw_formularz.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            GridMyBindingNavigator.OdblokowaneDEL = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
            GridMyBindingNavigator.OdblokowaneINS = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
            GridMyBindingNavigator.OdblokowaneESC = True
            GridMyBindingNavigator.OdblokowaneF10 = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
            GridMyBindingNavigator.OdblokowaneF8 = (zamkniety = False And (problemy = False And (uprawnienia.edycja = True)))
        Else
            GridMyBindingNavigator.OdblokowaneDEL = False
            GridMyBindingNavigator.OdblokowaneINS = False
            GridMyBindingNavigator.OdblokowaneESC = True
            GridMyBindingNavigator.OdblokowaneF10 = False
            GridMyBindingNavigator.OdblokowaneF8 = False
        End If
        GridMyBindingNavigator.WidoczneDEL = True
        GridMyBindingNavigator.WidoczneINS = True
        GridMyBindingNavigator.WidoczneESC = True
        GridMyBindingNavigator.WidoczneF8 = True
        GridMyBindingNavigator.WidoczneF10 = True

        GridMyBindingNavigator.BindingNavigatorF10.Text = "Nagłowek (F10)"
        GridMyBindingNavigator.BindingNavigatorF8.Text = "Pobierz (F8)"

    End Sub

    ''' <summary>
    ''' For a new invoice, focus stays on the register so the header is filled in before the lines.
    ''' For an existing one, it goes straight to the grid.
    ''' </summary>
    Private Sub Ustaw_focus()
        MyComboBoxRejestr.Select()
        If Tryb = TrybEdycji.Modyfikacja Then
            GridMyDataGridView.Select()
        ElseIf Tryb = TrybEdycji.Wprowadzanie Then
            MyComboBoxRejestr.Select()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The header must be stored before any VAT line is edited. When saving fails, Zapisz_naglowek
    ''' has already moved focus back to the missing field.
    ''' </summary>
    Private Sub GridMyDataGridView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridMyDataGridView.Enter
        Dim bWstawiono = Zapisz_naglowek()
        If bWstawiono = True Then
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the header row is in the database, either just written or Unchanged. It
    ''' returns False when the account id or position number is missing, when the write fails, or
    ''' when the row is in any other state. EndEdit pushes the bound control values into the row
    ''' before RowState is checked, so edits not yet committed count as changes.
    ''' </summary>
    Private Function Zapisz_naglowek() As Boolean
        If Val(MyMaskedTextBoxId_konto.Text) = 0 Then
            MyMaskedTextBoxKonto.Select()
            Funkcje.MessageBox_Ostrzezenie("Brak konta kontrahenta!")
            Return False
        ElseIf MyMaskedTextBoxNumer_pozycji.Text = "" Then
            Funkcje.MessageBox_Ostrzezenie("Brak numeru pozycji!")
            MyMaskedTextBoxNumer_pozycji.Select()
            Return False
        Else
            Me.FakturyBindingSource.EndEdit()
            Dim oRowFaktura As DataSetRejestryVAT.fakturyRow = CType(CType(FakturyBindingSource.Current, System.Data.DataRowView).Row, DataSetRejestryVAT.fakturyRow)
            ' Only a written row produces the confirmation event. An Unchanged row returns True
            ' without raising it.
            If oRowFaktura.RowState = DataRowState.Modified Or oRowFaktura.RowState = DataRowState.Added Then
                Try
                    Funkcje.Message_Connecting()
                    FakturyTableAdapter.Update(oRowFaktura)
                    Funkcje.Message_Clear()
                Catch ex As Exception
                    Funkcje.Message_NotConnected()
                    Return (False)
                End Try

                ' Potwierdzenie zapamiętania:
                Dim Args As New NaglowekEventArgs
                Args.id_faktura = oRowFaktura.id_faktura
                Args.id_okres_bilansowy = id_okres_bilansowy
                Args.id_okres = oRowFaktura.id_okres
                Args.id_konto = oRowFaktura.id_konto
                Args.id_rejestr = oRowFaktura.id_rejestr
                Args.rejestr = DataSetWspolne.fk_wspolne_rejestry.FindByid_rejestr(oRowFaktura.id_rejestr).rejestr
                Args.numer_pozycji = oRowFaktura.numer_pozycji
                Args.numer_faktury = oRowFaktura.numer_faktury
                Args.dotyczy_faktury = oRowFaktura.dotyczy_faktury
                Args.data1 = oRowFaktura.data1
                Args.data2 = oRowFaktura.data2
                Args.data3 = oRowFaktura.data3
                Args.konto = MyMaskedTextBoxKonto.Text
                Args.tryb = Tryb

                Stan.oDomyslnyNaglowekRejestru = Args
                RaiseEvent ZmienionoNaglowek(Me, Args)

                ' After the first write of a new invoice, the row's id_faktura becomes the default
                ' for new lines and is copied into the current line. The current line may have
                ' been created under the old default. Switching to Modyfikacja makes later saves
                ' update this row.
                If Tryb = TrybEdycji.Wprowadzanie Then
                    Me.DataSetRejestryVAT.vat.id_fakturaColumn.DefaultValue = oRowFaktura.id_faktura

                    ' Uaktualnianie id_faktura dla tabeli vat.
                    Dim oRowView As DataRowView = CType(VatBindingSource.Current, DataRowView)
                    If Not oRowView Is Nothing Then
                        CType(oRowView.Row, DataSetRejestryVAT.vatRow).id_faktura = oRowFaktura.id_faktura
                    End If

                    id_faktura = oRowFaktura.id_faktura
                    Tryb = TrybEdycji.Modyfikacja
                End If
                Return True
            ElseIf oRowFaktura.RowState = DataRowState.Unchanged Then
                Return True
            Else
                Return False
            End If
        End If

    End Function


    ''' <summary>
    ''' Each grid line is written on its own as soon as the grid saves it. On failure, the save is
    ''' cancelled and the message stays on the row as its RowError, so the grid keeps it marked.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oRow As DataRow = e.oDataRow
        Try
            VatTableAdapter.Update(oRow)
        Catch ex As Exception
            e.Cancel = True
            oRow.RowError = "Nie można zapisać pozycji do bazy danych! " + ControlChars.NewLine _
                        + "Prawdopodobne przyczyny:" + ControlChars.NewLine _
                        + "- powtórzona stawka VAT," + ControlChars.NewLine _
                        + "- pozycję poprawiono lub usunięto na innym terminalu." + ControlChars.NewLine _
                        + "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' A deleted line is sent to the database immediately. A failure cancels the delete and leaves
    ''' the explanation on the row.
    ''' </summary>
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oRow As DataRow = e.oDataRow
        Try
            VatTableAdapter.Update(oRow)
        Catch ex As Exception
            e.Cancel = True
            oRow.RowError = "Nie można skasować pozycji z bazy danych! " + ControlChars.NewLine _
                        + "Prawdopodobne przyczyny:" + ControlChars.NewLine _
                        + "- pozycję poprawiono lub usunięto na innym terminalu," + ControlChars.NewLine _
                        + "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Keys already handled by the grid are ignored. F8 reloads the lines from the XML document,
    ''' F10 returns to the header and Escape closes the form.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If e.Handled = True Then
        ElseIf e.KeyCode = Keys.F8 Then
            LoadVatTable()
        ElseIf e.KeyCode = Keys.F10 Then
            e.Handled = True
            MyComboBoxRejestr.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ' Mono: ShowDialog makes the main window the owner, also when the window passed is one inside
    ' it (the document whose F4 opened this one) or none is passed (the register list); .NET's
    ' owner is the window passed, or none. F8 cast the main window and ended in the quit question.
    Private oWlasciciel As Form

    ''' <summary>
    ''' Overloads hides the base method with the same signature, so the owner is remembered only
    ''' when ShowDialog is called through this form's type. TryCast leaves oWlasciciel as Nothing
    ''' when the owner is not a Form or none is given.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal owner As IWin32Window) As DialogResult
        oWlasciciel = TryCast(owner, Form)
        Return MyBase.ShowDialog(owner)
    End Function

    ''' <summary>
    ''' Works only when the remembered owner is a FormDokumentyEdycja holding a KsefDoc. data1 comes
    ''' from DataDokumentu, while data2 and data3 fall back to DataDokumentu when DataZakupu or
    ''' DataDokumentuDostawy is missing.
    ''' </summary>
    Private Sub LoadVatTable()
        Dim frm = TryCast(oWlasciciel, FormDokumentyEdycja)

        If frm Is Nothing OrElse frm.KsefDoc Is Nothing Then
            MessageBox.Show("Pobierz fakturę z KSeF", "Błąd", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Dim ksefDoc = frm.KsefDoc
        Dim dataDokumentu = ksefDoc.Root.Descendants("DataDokumentu").FirstOrDefault()?.Value
        Me.MyDataTimePickerData1.Value = Date.Parse(dataDokumentu)
        Dim dataZakupu = ksefDoc.Root.Descendants("DataZakupu").FirstOrDefault()?.Value
        Me.MyDataTimePickerData2.Value = Date.Parse(If(dataZakupu, dataDokumentu))
        Dim DataWplywu = ksefDoc.Root.Descendants("DataDokumentuDostawy").FirstOrDefault()?.Value
        Me.MyDataTimePickerData3.Value = Date.Parse(If(DataWplywu, dataDokumentu))

        If ksefDoc Is Nothing Then
            MessageBox.Show("Brak dokumentu xml")
            Return
        End If

        ' CancelEdit drops the line being edited, and SuspendBinding keeps the grid from reacting
        ' while every line is replaced. ResumeBinding at the end lets it show the new lines.
        Dim oBindingSource = DirectCast(GridMyDataGridView.DataSource, BindingSource)
        oBindingSource.CancelEdit()
        GridMyDataGridView.EndEdit()
        oBindingSource.SuspendBinding()
        ' The binding source's DataSource is the whole data set, so the vat table is taken from
        ' it.
        Dim vatDataSet = DirectCast(oBindingSource.DataSource, DataSetRejestryVAT)
        Dim podsumowania = ksefDoc.Root.Descendants("PodsumowaniaPDTO")
        ' Current is the header row bound to FakturyBindingSource, accessed late-bound. Its
        ' id_faktura is given to every new line.
        Dim rowFaktura = Me.FakturyBindingSource.Current.Row

        Dim vatTable = vatDataSet.vat
        ' Every existing VAT line is deleted and each delete is written to the database at once,
        ' before any summary is read. The rows added afterwards are written to the database with
        ' one adapter update of the table.
        ClearVatTable(vatTable)
        WypelnijPodsumowania(podsumowania, rowFaktura, vatTable)
        Me.VatTableAdapter.Update(vatTable)

        oBindingSource.ResumeBinding()

    End Sub

    ''' <summary>
    ''' Builds one VAT line for each PodsumowaniaPDTO element. StawkaVat is matched against the Opis
    ''' of the rates read from the database, and the first match gives the rate id. An unknown
    ''' symbol shows a warning and skips only that summary. Amounts are parsed with Decimal.Parse in
    ''' the current culture, and brutto is their sum, for example 100.00 net with 23.00 VAT gives
    ''' 123.00.
    ''' </summary>
    Private Shared Sub WypelnijPodsumowania(podsumowania As IEnumerable(Of XElement), oDataRowFaktura As Object, vatTable As DataSetRejestryVAT.vatDataTable)
        Dim allStawkiVats = Stan.oBazaDanych.GetStawkiVat()
        Dim stawkiVatLookup = allStawkiVats.ToLookup(Function(f) f.Opis)
        For Each podsumowanie In podsumowania
            Dim symbolStawki = podsumowanie.Element("StawkaVat").Value
            Dim wartosc = [Decimal].Parse(podsumowanie.Element("Wartosc").Value)
            Dim kwotaVat = [Decimal].Parse(podsumowanie.Element("Vat").Value)

            Dim newVatRow = vatTable.NewvatRow()
            ' A lookup returns an empty sequence for a missing key, so FirstOrDefault yields
            ' Nothing and the rate id has no value.
            Dim stawki = stawkiVatLookup(symbolStawki)
            Dim idStawkiVat = stawki.FirstOrDefault()?.Id
            If Not idStawkiVat.HasValue Then
                MessageBox.Show("Brak stawki vat '" & symbolStawki & "'", "Błąd", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Continue For
            End If
            newVatRow.id_stawka_vat = idStawkiVat.Value
            newVatRow.id_faktura = oDataRowFaktura.id_faktura
            ' The row is added before its amounts are set. It stays in the Added state, so the
            ' later adapter update inserts it with those amounts.
            vatTable.AddvatRow(newVatRow)
            newVatRow.netto = wartosc
            newVatRow.vat = kwotaVat
            newVatRow.brutto = wartosc + kwotaVat
        Next
    End Sub

    ''' <summary>
    ''' ToList takes a snapshot first, because Delete on a row that was never saved removes it from
    ''' Rows and would change the collection being enumerated. Each deletion is sent to the database
    ''' one row at a time.
    ''' </summary>
    Private Sub ClearVatTable(vatTable As DataSetRejestryVAT.vatDataTable)
        For Each row In vatTable.Rows.OfType(Of DataRow).ToList()
            row.Delete()
            Me.VatTableAdapter.Update(row)
        Next
    End Sub

    ''' <summary>
    ''' Deletion of a grid line goes ahead only when the user answers Yes.
    ''' </summary>
    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub


    ''' <summary>
    ''' Without a selection, focus stays on the register. The selected register's type is found by
    ''' scanning the loaded registers and stays 0 when none matches. While the type is -1, the first
    ''' register chosen fixes it and the layout is redrawn. After that, a register of another type
    ''' is refused.
    ''' </summary>
    Private Sub MyComboBoxRejestr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyComboBoxRejestr.Validating
        If MyComboBoxRejestr.SelectedItem Is Nothing Then
            e.Cancel = True
            Return
        End If

        Dim typ_rejestru_nowy As Integer = 0
        Dim oRowRejestr As DataSetWspolne.fk_wspolne_rejestryRow
        For Each oRowRejestr In DataSetWspolne.fk_wspolne_rejestry
            If oRowRejestr.id_rejestr = MyComboBoxRejestr.SelectedValue Then
                typ_rejestru_nowy = oRowRejestr.typ_rejestru
            End If
        Next

        If Me.typ_rejestru = -1 Then
            Me.typ_rejestru = typ_rejestru_nowy
            Ustaw_formularz()
        ElseIf Me.typ_rejestru <> typ_rejestru_nowy Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' A non-empty account text is first checked on the server. When the check returns 0, the
    ''' picker opens filtered by that text, and OK replaces the text with the chosen account.
    ''' Whatever the outcome, the text is then looked up again. Exactly one match stores its id in
    ''' the hidden box, and any other count stores 0, which Zapisz_naglowek rejects.
    ''' </summary>
    Private Sub MyMaskedTextBoxKonto_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyMaskedTextBoxKonto.Validating
        Try
            If MyMaskedTextBoxKonto.Text.Trim <> "" Then
                ' Sprawdzenie, czy istnieje kilka kont o podanej nazwie:
                Funkcje.Message_Connecting()
                If Funkcje.SQL.fk_wspolne_czy_istnieje_tylko_jedno_konto(id_okres_bilansowy, MyMaskedTextBoxKonto.Text) = 0 Then
                    Funkcje.Message_Clear()
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
                    oFormKontaWykaz.Definuj_Filtr(MyMaskedTextBoxKonto.Text.Trim)
                    If oFormKontaWykaz.ShowDialog = DialogResult.OK Then
                        MyMaskedTextBoxKonto.Text = oFormKontaWykaz.sWynik
                    Else
                        e.Cancel = True
                    End If
                End If
            Else
                e.Cancel = True
            End If

            Funkcje.Message_Connecting()
            Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, MyMaskedTextBoxKonto.Text)
            If Me.DataSetWspolne.fk_wspolne_konta.Rows.Count = 1 Then
                Dim aRow As DataSetWspolne.fk_wspolne_kontaRow = CType(Me.DataSetWspolne.fk_wspolne_konta.Rows(0), DataSetWspolne.fk_wspolne_kontaRow)
                If Val(MyMaskedTextBoxId_konto.Text) <> aRow.id_konto Then
                    MyMaskedTextBoxId_konto.Text = aRow.id_konto
                End If
            Else
                MyMaskedTextBoxId_konto.Text = 0
            End If

            Funkcje.Message_Clear()


        Catch ex As Exception
            ' Marks problemy without redrawing the form, so the controls keep their state. Later,
            ' navigator keys lock through Ustaw_klawisze and closing skips the unsaved-lines
            ' question.
            problemy = True

            Funkcje.Message_NotConnected()

        End Try
    End Sub


    ''' <summary>
    ''' The position must be a positive number. Val reads only leading digits, so "abc" gives 0 and
    ''' is refused, while "12x" gives 12 and passes.
    ''' </summary>
    Private Sub MyMaskedTextBoxNumer_pozycji_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyMaskedTextBoxNumer_pozycji.Validating
        Try
            If Val(MyMaskedTextBoxNumer_pozycji.Text) <= 0 Then
                e.Cancel = True
            End If
        Catch ex As Exception
            e.Cancel = True
        End Try

    End Sub

    ''' <summary>
    ''' Swallows Enter and Escape typed as characters. It has no Handles clause, so it acts only on
    ''' controls where it is attached with AddHandler.
    ''' </summary>
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
        ElseIf e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' For a sales register data3 is hidden, which makes data2 the last header field, so Enter goes
    ''' to the grid. For a purchase register Enter is left for the next field. Escape returns an
    ''' existing invoice to the grid and closes the form for a new one.
    ''' </summary>
    Private Sub MyDataTimePickerData2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyDataTimePickerData2.KeyDown
        If e.Handled = True Then
        ElseIf e.KeyCode = Keys.Enter And typ_rejestru = Stale.TypRejestru.Dokumenty_sprzedazy Then
            e.Handled = True
            GridMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            If Tryb = TrybEdycji.Modyfikacja Then
                GridMyDataGridView.Select()
            ElseIf Tryb = TrybEdycji.Wprowadzanie Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' data3 is the last header field of a purchase register, so Enter moves to the lines.
    ''' </summary>
    Private Sub MyDataTimePickerData3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyDataTimePickerData3.KeyDown
        If e.Handled = True Then
        ElseIf e.KeyCode = Keys.Enter Then
            e.Handled = True
            GridMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            If Tryb = TrybEdycji.Modyfikacja Then
                GridMyDataGridView.Select()
            ElseIf Tryb = TrybEdycji.Wprowadzanie Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Escape follows the same rule as on the date fields. While Tryb is still Nieokreslony
    ''' (rejected parameters or a load that failed before it was resolved), the key is swallowed and
    ''' nothing else happens.
    ''' </summary>
    Private Sub Controls_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyDataTimePickerData1.KeyDown, MyMaskedTextBoxNumer_pozycji.KeyDown, MyComboBoxRejestr.KeyDown, MyStringBoxNumer_faktury.KeyDown, MyStringBoxDotyczy_faktury.KeyDown, MyMaskedTextBoxKonto.KeyDown
        If e.Handled = True Then
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            If Tryb = TrybEdycji.Modyfikacja Then
                GridMyDataGridView.Select()
            ElseIf Tryb = TrybEdycji.Wprowadzanie Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub MyMaskedTextBoxNumer_pozycji_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyMaskedTextBoxNumer_pozycji.Enter
        GridMyDataGridView.mySetLeave()

        If MyMaskedTextBoxNumer_pozycji.Text.Trim = "" Then
            Try
                Funkcje.Message_Connecting()
                ' Proposes the next position number for this period and the selected register, but
                ' only when the box is empty, so a typed number is never overwritten.
                MyMaskedTextBoxNumer_pozycji.Text = FakturyTableAdapter.ScalarQuery_kolejny_numer_pozycji(id_okres, CInt(MyComboBoxRejestr.SelectedValue)).ToString()
                Funkcje.Message_Clear()
            Catch ex As Exception
                Funkcje.Message_NotConnected()
            End Try
        End If

    End Sub

    Private Sub MyMaskedTextBoxKonto_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyMaskedTextBoxKonto.Enter
        GridMyDataGridView.mySetLeave()
    End Sub

    ''' <summary>
    ''' Copies data1 into both later dates once and then clears the flags, so dates changed later by
    ''' the user are kept.
    ''' </summary>
    Private Sub MyDataTimePickerData2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyDataTimePickerData2.Enter
        If UstawData2 = True Then
            MyDataTimePickerData2.Value = MyDataTimePickerData1.Value
            MyDataTimePickerData3.Value = MyDataTimePickerData1.Value
            UstawData2 = False
            UstawData3 = False
        End If
    End Sub

    Private Sub MyDataTimePickerData3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyDataTimePickerData3.Enter
        If UstawData3 = True Then
            MyDataTimePickerData3.Value = MyDataTimePickerData1.Value
            UstawData3 = False
        End If
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Mono: closing validates every box and one that refuses (an empty account, register or
        ' position) cancels it; on .NET a dialog closes without validation.
        e.Cancel = False
        ' Asks only when the grid still holds lines that failed to save. Any answer other than Yes
        ' keeps the form open.
        If problemy = False Then
            If GridMyDataGridView.myHasError Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" + ControlChars.NewLine + "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' The column's data property name is lowercased, so the match ignores case. Id columns and
    ''' amounts pass as they are, and a line without a rate is refused. Any other column is reported
    ''' through the MDI window as not handled.
    ''' </summary>
    Private Sub GridView_ValidatingRowsCellHandler(ByVal sender As Object, ByVal e As ValidatingRowsCellEventArgs) Handles GridMyDataGridView.myValidatingRowsCell
        Dim oDataGridViewCellTmp As DataGridViewCell = e.oDataGridViewCell
        Dim GridView As DataGridView = CType(sender, DataGridView)
        Dim nazwaKolumnyDb = LCase(GridView.Columns(oDataGridViewCellTmp.ColumnIndex).DataPropertyName)
        Select Case nazwaKolumnyDb
            Case "id_vat", "id_faktura" ' Pomijane
            Case "id_stawka_vat"
                If oDataGridViewCellTmp.Value IsNot DBNull.Value Then

                Else
                    oDataGridViewCellTmp.ErrorText = "Nieprawidłowa stawka VAT !"
                    e.Cancel = True
                End If

            Case "netto", "vat", "brutto"

            Case Else
                Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " + GridView.Columns(oDataGridViewCellTmp.ColumnIndex).DataPropertyName)

        End Select
    End Sub

    ''' <summary>
    ''' Invalid cell data shows a message and is cancelled, which keeps the user in the cell.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Funkcje.MessageBox_Error("Wiersz zawiera nieprawidłowe dane !")
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Entering the VAT or gross cell fills in a zero VAT amount from net times the rate's
    ''' percentage, rounded to cents with halves away from zero. For example, 200.00 at 23 gives
    ''' 46.00, and 10.05 at 5 gives 0.5025, shown as 0.50. If the rate id is not among the loaded
    ''' rates, the percentage stays 0.
    ''' </summary>
    Private Sub GridMyDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridMyDataGridView.CellEnter
        ' Wyliczanie kwoty VAT:
        Dim oRow As DataGridViewRow = GridMyDataGridView.Rows(e.RowIndex)
        Dim aCell As DataGridViewCell = oRow.Cells(e.ColumnIndex)

        If aCell.OwningColumn.Name = "vat_column" Or aCell.OwningColumn.Name = "brutto_column" Then
            If oRow.Cells("id_stawka_vat_column").Value IsNot DBNull.Value Then
                ' Pobieranie wartości procentowej VAT:
                Dim stawka_vat As Decimal
                Dim aRow As DataSetWspolne.fk_wspolne_stawki_vatRow
                For Each aRow In DataSetWspolne.fk_wspolne_stawki_vat
                    If aRow.id_stawka_vat = oRow.Cells("id_stawka_vat_column").Value Then
                        stawka_vat = aRow.stawka_vat
                    End If
                Next

                If oRow.Cells("vat_column").Value = 0 Then
                    oRow.Cells("vat_column").Value = Math.Round(CDec(oRow.Cells("netto_column").Value * stawka_vat / 100), 2, MidpointRounding.AwayFromZero)
                End If
            End If

        End If

        ' Runs for any cell entered, so gross always ends up as net plus VAT for the current line.
        If Not (oRow.Cells("brutto_column").Value = oRow.Cells("netto_column").Value + oRow.Cells("vat_column").Value) Then
            oRow.Cells("brutto_column").Value = oRow.Cells("netto_column").Value + oRow.Cells("vat_column").Value
        End If


        ' Wyliczanie sum:
        Wyswietl_sumy()


    End Sub

    ' Mono: the grid takes the lines loaded by Form_Load only when it is first painted
    ' (myDataGridView.Mono.vb), after Form_Load showed their sums, and its CellEnter then comes
    ' before the last line has its values; the sums are shown again once that binding is done.
    Private Sub GridMyDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles GridMyDataGridView.DataBindingComplete
        ' BeginInvoke queues the recount on the message loop, so it runs after the binding work in
        ' progress has finished.
        BeginInvoke(New MethodInvoker(AddressOf Wyswietl_sumy))
    End Sub

    ''' <summary>
    ''' Adds the net, VAT and gross cells of every grid row and shows each total under its column
    ''' title, two lines down, in N2 format with the current culture's separators.
    ''' </summary>
    Private Sub Wyswietl_sumy()
        Dim aRow As DataGridViewRow

        Dim netto As Decimal = 0
        Dim vat As Decimal = 0
        Dim brutto As Decimal = 0
        For Each aRow In GridMyDataGridView.Rows
            netto += aRow.Cells("netto_column").Value
            vat += aRow.Cells("vat_column").Value
            brutto += aRow.Cells("brutto_column").Value
        Next

        GridMyDataGridView.Columns("netto_column").HeaderText = "Netto" + ControlChars.NewLine + ControlChars.NewLine + Format(netto, "N2")
        GridMyDataGridView.Columns("vat_column").HeaderText = "VAT" + ControlChars.NewLine + ControlChars.NewLine + Format(vat, "N2")
        GridMyDataGridView.Columns("brutto_column").HeaderText = "Brutto" + ControlChars.NewLine + ControlChars.NewLine + Format(brutto, "N2")
    End Sub

    Public Delegate Sub ZmienionoNaglowekEventHandler(ByVal sender As Object, ByVal e As NaglowekEventArgs)
    Public Delegate Sub PobierzNaglowekEventHandler(ByVal sender As Object, ByVal e As NaglowekEventArgs)

    ''' <summary>
    ''' Carries a header in both directions. A PobierzNaglowek listener fills it for a new invoice,
    ''' Zapisz_naglowek fills it after each write, and the last one written is kept in Stan as the
    ''' default for the next new invoice.
    ''' </summary>
    Public Class NaglowekEventArgs
        Inherits EventArgs

        Public id_faktura As Integer
        Public id_okres_bilansowy As Integer
        Public id_okres As Integer
        Public id_rejestr As Integer
        Public id_konto As Integer
        Public rejestr As String = ""
        Public numer_pozycji As Integer
        Public numer_faktury As String = ""
        Public dotyczy_faktury As String = ""
        Public data1 As Date
        Public data2 As Date
        Public data3 As Date
        Public konto As String = ""
        Public tryb As TrybEdycji

        ''' <summary>
        ''' Copies every field from dane, and Nothing leaves this instance unchanged. Strings are
        ''' immutable, so later changes to dane do not reach this copy.
        ''' </summary>
        Public Sub Przepisz(ByVal dane As NaglowekEventArgs)
            If Not dane Is Nothing Then
                id_faktura = dane.id_faktura
                id_okres_bilansowy = dane.id_okres_bilansowy
                id_okres = dane.id_okres
                id_konto = dane.id_konto
                id_rejestr = dane.id_rejestr
                rejestr = dane.rejestr
                numer_pozycji = dane.numer_pozycji
                numer_faktury = dane.numer_faktury
                dotyczy_faktury = dane.dotyczy_faktury
                data1 = dane.data1
                data2 = dane.data2
                data3 = dane.data3
                konto = dane.konto
                tryb = dane.tryb
            End If
        End Sub
    End Class
End Class
