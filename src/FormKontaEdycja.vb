' Edits one row of the accounts table through a binding source, dataset and table adapter that the
' caller passes in. In entry mode a new row is added on load; in modification mode the account
' symbol box is locked when the account already has entries in the given balance period. Saving
' trims and shortens the fields, validates them, commits the edit and sends the table through the
' adapter. Closing always reverts uncommitted changes to the current row and then clears the
' binding source, which the asynchronous GUS lookup checks before it writes into the row.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class FormKontaEdycja
    'zmienne prywatne klasy   -----------------------------------------------------------------------
    Private oTryb As Tryb
    ''' <summary>
    ''' Used only to ask whether the edited account has entries in this period.
    ''' </summary>
    Private id_okres_bilansowy As Integer      'numer id okresu bilansowego
    Public Enum Tryb
        Modyfikacja = 1
        Wprowadzanie = 2
    End Enum
    ''' <summary>
    ''' Each open instance of this form keeps its own source. FormClosing
    ''' clears it, which is what Fill checks.
    ''' </summary>
    Friend WithEvents KontaBindingSource As BindingSource
    Friend WithEvents KontaTableAdapter As DataSetKontaWykazTableAdapters.kontaTableAdapter
    Friend WithEvents DataSetKontaWykaz As VelveZo.DataSetKontaWykaz
    ''' <summary>
    ''' The seven text boxes are bound with formatting on, so they read and write the Current row of
    ''' the caller's source; in modification mode Current must already be the row to edit.
    ''' </summary>
    Public Sub New(par_id_okres_bilansowy As Integer, ByVal par_KontaBindingSource As BindingSource, ByVal par_DataSetKontaWykaz As VelveZo.DataSetKontaWykaz, ByVal par_KontaTableAdapter As DataSetKontaWykazTableAdapters.kontaTableAdapter, ByVal par_Tryb As Tryb)
        InitializeComponent()
        SetStyle(ControlStyles.StandardDoubleClick, True)            'aby generować zdarzenie DoubleClick
        SetStyle(ControlStyles.StandardClick, True)
        oTryb = par_Tryb
        id_okres_bilansowy = par_id_okres_bilansowy
        KontaBindingSource = par_KontaBindingSource
        KontaTableAdapter = par_KontaTableAdapter
        DataSetKontaWykaz = par_DataSetKontaWykaz
        kontoMaskedTextBox.DataBindings.Add(New Binding("Text", KontaBindingSource, "konto", True))
        Nazwa_kontaMaskedTextBox.DataBindings.Add(New Binding("Text", KontaBindingSource, "nazwa_konta", True))
        MiejscowoscMaskedTextBox.DataBindings.Add(New Binding("Text", KontaBindingSource, "miejscowosc", True))
        AdresMaskedTextBox.DataBindings.Add(New Binding("Text", KontaBindingSource, "adres", True))
        NipMaskedTextBox.DataBindings.Add(New Binding("Text", KontaBindingSource, "nip", True))
        Konto_bankoweMaskedTextBox.DataBindings.Add(New Binding("Text", KontaBindingSource, "konto_bankowe", True))
        Kod_pocztowyMaskedTextBox.DataBindings.Add(New Binding("Text", KontaBindingSource, "kod_pocztowy", True))
    End Sub

    'obsługa formatki   -----------------------------------------------------------------------------
    Private Sub FormKontaEdycja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If oTryb = Tryb.Wprowadzanie Then
            ' The new row becomes Current and stays Detached from the table until EndEdit in
            ' Zapisz.
            KontaBindingSource.AddNew()
        ElseIf oTryb = Tryb.Modyfikacja Then
            Dim row As DataRow = CType(KontaBindingSource.Current, DataRowView).Row
            ' An account that has entries in the period keeps its symbol; the other fields stay
            ' editable.
            If Stan.oBazaDanych.CzyKontoPosiadaZapisy(id_okres_bilansowy, CInt(row.Item("id_konto"))) Then
                kontoMaskedTextBox.Enabled = False
            End If
        End If
    End Sub
    Private Sub ButtonAnuluj_Click(sender As Object, e As EventArgs) Handles ButtonAnuluj.Click
        Close()
    End Sub
    Private Sub ButtonZapisz_Click(sender As Object, e As EventArgs) Handles ButtonZapisz.Click
        ' Saving happens only when focus is on the last field or on the button itself; otherwise
        ' the click just moves focus forward, like Tab.
        If (Me.ActiveControl Is Konto_bankoweMaskedTextBox Or Me.ActiveControl Is ButtonZapisz) Then
            If Zapisz() Then
                Close()
            End If
        Else
            Me.SelectNextControl(Me.ActiveControl, True, True, False, False)
        End If
    End Sub

    'procedury wykonujące główne funkcje formatki   --------------------------------------------------
    Private Function Zapisz() As Boolean
        ' Trimming and cutting come before validation so stored values fit: name to 70 characters,
        ' place and address to 50, e.g. an 80-character name keeps its first 70.
        Me.kontoMaskedTextBox.Text = kontoMaskedTextBox.Text.Trim
        Me.Nazwa_kontaMaskedTextBox.Text = Mid(Me.Nazwa_kontaMaskedTextBox.Text.Trim, 1, 70)
        Me.MiejscowoscMaskedTextBox.Text = Mid(Me.MiejscowoscMaskedTextBox.Text.Trim, 1, 50)
        Me.AdresMaskedTextBox.Text = Mid(Me.AdresMaskedTextBox.Text.Trim, 1, 50)
        Me.NipMaskedTextBox.Text = Me.NipMaskedTextBox.Text.Trim
        Me.Konto_bankoweMaskedTextBox.Text = Me.Konto_bankoweMaskedTextBox.Text.Trim
        Me.Kod_pocztowyMaskedTextBox.Text = Me.Kod_pocztowyMaskedTextBox.Text.Trim

        Dim Wynik As Boolean
        ' ValidateChildren raises each Validating handler; an empty symbol cancels it, and then
        ' nothing is written and the form stays open.
        If Me.ValidateChildren Then  'jeżeli wszystkie wartości w kontrolakch są prawidłowe 
            ' EndEdit commits the bound values to the row (attaching a new one) so Update can send
            ' it.
            KontaBindingSource.EndEdit()
            Try
                KontaTableAdapter.Update(Me.DataSetKontaWykaz.konta)
                Wynik = True
            Catch ex As Exception
                Stan.oMdiForm.WyswietlKomunikat(ex.Message)
                Wynik = False
            End Try
        Else
            Wynik = False
        End If
        Return Wynik
    End Function
    ''' <summary>
    ''' A Detached row is a new one that was never committed, so CancelEdit drops it; a changed
    ''' existing row gets its original values back.
    ''' </summary>
    Private Function Anuluj() As Boolean
        'pobierz referencje to bieżącego wiersza 
        Dim row As DataRow = CType(KontaBindingSource.Current, DataRowView).Row
        If row.RowState = DataRowState.Detached Then
            KontaBindingSource.CancelEdit()
        ElseIf row.RowState <> DataRowState.Unchanged Then
            row.RejectChanges()
        End If
        Return True
    End Function
    Private Sub KontoTextBox_Validating(sender As Object, e As CancelEventArgs) Handles kontoMaskedTextBox.Validating
        ' A blank symbol keeps focus in this box until one is typed.
        If String.IsNullOrEmpty(CType(sender, MaskedTextBox).Text.Trim) Then
            e.Cancel = True
            Stan.oMdiForm.WyswietlOstrzezenie("Wprowadź prawidłowy symbol konta !")
        End If
    End Sub
    Private Sub Kod_pocztowyMaskedTextBox_Validating(sender As Object, e As CancelEventArgs) Handles Kod_pocztowyMaskedTextBox.Validating
        Dim spr_maskedtextbox As MaskedTextBox = CType(sender, MaskedTextBox)
        If Not String.IsNullOrEmpty(spr_maskedtextbox.Text.Trim) Then
            spr_maskedtextbox.Text = spr_maskedtextbox.Text.Trim
        End If
    End Sub
    Private Sub FormKontaEdycja_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' After a successful Update the row is normally Unchanged, so only unsaved edits are
        ' reverted here; the Nothing below tells Fill the form is closed.
        Anuluj()
        KontaBindingSource = Nothing
    End Sub
    Private Sub MaskedTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles NipMaskedTextBox.KeyDown, AdresMaskedTextBox.KeyDown, MiejscowoscMaskedTextBox.KeyDown, Nazwa_kontaMaskedTextBox.KeyDown, Konto_bankoweMaskedTextBox.KeyDown, kontoMaskedTextBox.KeyDown, Kod_pocztowyMaskedTextBox.KeyDown
        ' Up and Down move focus backward and forward like Shift+Tab and Tab; Handled keeps the
        ' box from also acting on the key.
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            Me.SelectNextControl(Me.ActiveControl, False, True, False, False)
        ElseIf e.KeyCode = Keys.Down Then
            e.Handled = True
            Me.SelectNextControl(Me.ActiveControl, True, True, False, False)
        End If
    End Sub

    Private Sub GusButton_Click(sender As Object, e As EventArgs) Handles GusBtn.Click
        Dim downloader As New GusDownloader
        Dim ParNip As String = NipMaskedTextBox.Text.Trim
        ' Only digits are sent, e.g. "123-456-32-18" becomes "1234563218".
        ParNip = Regex.Replace(ParNip, "[^0-9]", "")        ' Usuwamy wszystko co nie jest cyfrą
        ' Fill is the callback and may run off the UI thread.
        downloader.GetKontrahent(ParNip, AddressOf Fill)
    End Sub

    Private Sub Fill(kontrahent As GusKontrahent)
        Try
            ' The work is queued to the UI thread; if the window handle is gone, BeginInvoke
            ' throws InvalidOperationException, which is ignored.
            BeginInvoke(Sub()
                            If Not KontaBindingSource Is Nothing Then
                                FillFormFromGus(kontrahent)
                            End If
                        End Sub)
        Catch ex As InvalidOperationException
        End Try
    End Sub
    Private Sub FillFormFromGus(ByVal kontrahent As GusKontrahent)
        ' A result without a name is treated as not found and the row is left as it is.
        If kontrahent.Nazwa Is Nothing Then
            MessageBox.Show("Nie odnaleziono kontrahenta w bazie GUS", "Brak kontrahenta", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim row As DataRow = CType(KontaBindingSource.Current, DataRowView).Row

        ' The name is cut to 70 characters as in Zapisz; Math.Min keeps Substring valid for
        ' shorter names.
        row("nazwa_konta") = kontrahent.Nazwa.Substring(0, Math.Min(kontrahent.Nazwa.Length, 70))
        row("miejscowosc") = kontrahent.Miejscowosc
        ' E.g. street "Polna", number "5", unit "12" gives "Polna 5/12"; without a unit it is
        ' "Polna 5".
        row("adres") = kontrahent.Ulica & " " & kontrahent.NrNieruchomosci
        If Not String.IsNullOrWhiteSpace(kontrahent.NrLokalu) Then row("adres") += "/" & kontrahent.NrLokalu
        row("nip") = kontrahent.Nip
        row("kod_pocztowy") = kontrahent.KodPocztowy
        ' The values went straight into the row, not through the boxes, so the bindings are
        ' refreshed to show them.
        KontaBindingSource.ResetBindings(False)
    End Sub
End Class
