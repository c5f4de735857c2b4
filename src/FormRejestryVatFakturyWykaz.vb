''' <summary>
''' VAT invoices of one month in the registers of one type: 1 purchase, 2 sales
''' (Stale.TypRejestru). Ins enters a new invoice and Enter edits the current one, both in
''' FormRejestryVatFakturyEdycja; Del deletes the invoice with its VAT lines.
''' </summary>
Public Class FormRejestryVatFakturyWykaz

    ''' <summary>
    ''' Signature sent with the user ID to fk_uprawnienia_do_formularza. FormRejestryVatWykaz passes
    ''' the same string, so both forms are governed by the same set of rights.
    ''' </summary>
    Private sygnatura As String = "REJESTRY_VAT_ZAKUPU_SPRZEDAZY"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Filters taken from the constructor. Every fill and every edit form opened from here uses
    ''' them, and nothing changes them while the form is open.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private typ_rejestru As Integer = 0
    ''' <summary>
    ''' Set when any load fails and never reset. After that, Ins, Del, Enter and F11 stay disabled
    ''' in the navigator, even if a later reload succeeds.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Starts True, so the month counts as closed until fk_wspolne_stan_okresu answers. If the read
    ''' fails earlier, the form stays in archive mode.
    ''' </summary>
    Private zamkniety As Boolean = True

    ''' <summary>
    ''' Account picker handed to the edit form; made once and reused for every invoice.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz = Nothing

    ''' <summary>
    ''' Ustaw_klawisze tests only for Odblokowane; any other value disables every navigator key.
    ''' </summary>
    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

#Region "Procedury zdarzeń i obsługa myszy, klawiatury, ikon"

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_typ_rejestru As Integer)
        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        typ_rejestru = par_typ_rejestru

        ' Adaptery zalezne od polaczenia
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        ' Both adapters and the shared Funkcje.SQL helper must be bound to the application's
        ' connection before Load calls Laduj_dane.
        Fk_rejestry_vat_wykaz_fakturTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        FakturyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    Private Sub FormRejestryVatFakturyWykaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: Laduj_dane sets uprawnienia and zamkniety, and Ustaw_formularz and
        ' Ustaw_klawisze both read them.
        Laduj_dane()
        Ustaw_formularz()
        Ustaw_klawisze(Blokada.Odblokowane)
        Me.GridMyDataGridView.Select()
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            '-- odczyt uprawnień użytkownika
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            ' The closed state is judged for the single month id_okres. It decides the ARCHIWUM
            ' caption and whether Ins and Del are enabled.
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu(id_okres)

            '-- faktury miesiąca
            If uprawnienia.przegladanie = True Then
                ' Without the viewing right the table is not filled. The grid keeps what it
                ' already held (empty on first load), and only a message is shown.
                Fk_rejestry_vat_wykaz_fakturTableAdapter.Fill(Me.DataSetRejestryVAT.fk_rejestry_vat_wykaz_faktur, id_okres_bilansowy, id_okres, typ_rejestru)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

            Funkcje.Message_Clear()
        Catch ex As Exception
            ' The exception is reported rather than rethrown, so Load goes on to set up the form
            ' with whatever state was read.
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        ' A type other than purchase or sales leaves the designer's caption and the visibility of
        ' data3_column unchanged.
        If typ_rejestru = Stale.TypRejestru.Dokumenty_zakupu Then
            Me.Text = "Rejestry VAT zakupu"
            Me.data3_column.Visible = True
        ElseIf typ_rejestru = Stale.TypRejestru.Dokumenty_sprzedazy Then
            Me.Text = "Rejestry VAT sprzedaży"
            Me.data3_column.Visible = False
        End If

        If zamkniety = True Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            ' Ins and Del need an open month, a clean load and the edit right. Enter needs only
            ' the viewing right, so invoices of a closed month can still be opened.
            FakturyBindingNavigator.OdblokowaneINS = (zamkniety = False) And (problemy = False) And (uprawnienia.edycja = True)
            FakturyBindingNavigator.OdblokowaneDEL = (zamkniety = False) And (problemy = False) And (uprawnienia.edycja = True)
            FakturyBindingNavigator.OdblokowaneENT = (problemy = False) And (uprawnienia.przegladanie = True)
            FakturyBindingNavigator.OdblokowaneF11 = (problemy = False)
            FakturyBindingNavigator.OdblokowaneESC = True
        Else
            FakturyBindingNavigator.OdblokowaneINS = False
            FakturyBindingNavigator.OdblokowaneDEL = False
            FakturyBindingNavigator.OdblokowaneENT = False
            FakturyBindingNavigator.OdblokowaneF11 = False
            FakturyBindingNavigator.OdblokowaneESC = False
        End If

        ' Every key button stays visible; only its enabled state depends on nStan.
        FakturyBindingNavigator.WidoczneINS = True
        FakturyBindingNavigator.WidoczneDEL = True
        FakturyBindingNavigator.WidoczneENT = True
        FakturyBindingNavigator.WidoczneF11 = True
        FakturyBindingNavigator.WidoczneESC = True
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If e.Handled = True Then
        ElseIf e.KeyCode = Keys.Enter And e.Control Then
            If Not (GridMyDataGridView.CurrentRow Is Nothing) Then
                Edytuj_fakture(CInt(GridMyDataGridView.CurrentRow.Cells("id_faktura_column").Value))
            End If
            e.Handled = True
        ElseIf e.KeyCode = Keys.Insert Then
            Edytuj_fakture(0)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Delete Then
            If Not (GridMyDataGridView.CurrentRow Is Nothing) Then
                Usun_fakture(CInt(GridMyDataGridView.CurrentRow.Cells("id_faktura_column").Value))
            End If
            e.Handled = True
        ElseIf e.KeyCode = Keys.F11 Then
            ' F11 repeats the Load sequence, so rights changed elsewhere, or a month closed in the
            ' meantime, take effect without reopening the form.
            Laduj_dane()
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' id_faktura 0 enters a new invoice of this register type, otherwise the invoice is edited.
    ''' The list is read again afterwards and the cursor returns to the edited invoice.
    ''' </summary>
    Private Sub Edytuj_fakture(ByVal id_faktura As Integer)
        Try
            ' The account picker is built on first use with LadowanieDanych.Nie and kept until
            ' Form_Closed disposes it.
            If oFormKontaWykaz Is Nothing Then
                oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)
            End If

            Dim oForm As FormRejestryVatFakturyEdycja
            If id_faktura = 0 Then
                ' The two calls differ only in the invoice id and the mode: Wprowadzanie with id 0
                ' for a new invoice, Modyfikacja with the current id otherwise.
                oForm = New FormRejestryVatFakturyEdycja(id_okres_bilansowy, id_okres, 0, typ_rejestru, 0, 0, FormRejestryVatFakturyEdycja.TrybEdycji.Wprowadzanie, oFormKontaWykaz)
            Else
                oForm = New FormRejestryVatFakturyEdycja(id_okres_bilansowy, id_okres, 0, typ_rejestru, id_faktura, 0, FormRejestryVatFakturyEdycja.TrybEdycji.Modyfikacja, oFormKontaWykaz)
            End If
            ' The edit form reports the saved invoice id through this event. For a new invoice
            ' this is the only way this form learns which id to move to.
            AddHandler oForm.ZmienionoNaglowek, AddressOf ZmienionoNaglowekHandler
            oForm.ShowDialog()
            ' ShowDialog is modal, so the reload below runs only after the dialog closes. A form
            ' shown with ShowDialog is not disposed on close, hence the explicit Dispose.
            oForm.Dispose()

            ' Reload first, then position, because Find only sees rows present after the fill.
            Laduj_dane()
            Pokaz_fakture(id_faktura)
        Catch ex As Exception
            Funkcje.MessageBox_Error(ex)
        End Try
    End Sub

    Private Sub ZmienionoNaglowekHandler(ByVal sender As Object, ByVal e As FormRejestryVatFakturyEdycja.NaglowekEventArgs)
        '-- zapamiętujemy fakturę zapisaną w formularzu edycji, aby po powrocie ustawić na niej kursor
        Me.id_faktura_ostatnia = e.id_faktura
    End Sub
    ''' <summary>
    ''' Id reported by the last ZmienionoNaglowek. Pokaz_fakture uses it once and resets it to 0.
    ''' </summary>
    Private id_faktura_ostatnia As Integer = 0

    Private Sub Pokaz_fakture(ByVal id_faktura As Integer)
        ' Example: after entering a new invoice, 0 is passed in and the id saved by the edit form
        ' (say 57) is used. After editing invoice 12, the 12 passed in is used.
        If id_faktura = 0 Then id_faktura = id_faktura_ostatnia
        Dim pozycja As Integer = FkrejestryvatwykazfakturBindingSource.Find("id_faktura", id_faktura)
        ' Find returns -1 when the invoice is not in the reloaded list, and the position is then
        ' left where the fill put it.
        If pozycja >= 0 Then
            FkrejestryvatwykazfakturBindingSource.Position = pozycja
        End If
        ' Resetting stops a later cancelled entry of a new invoice from jumping to an older id.
        id_faktura_ostatnia = 0
    End Sub

    ''' <summary>
    ''' The VAT lines go with the invoice (the vat table deletes them with it).
    ''' </summary>
    Private Sub Usun_fakture(ByVal id_faktura As Integer)
        ' Any answer other than Yes returns before the database is touched.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą fakturę wraz z pozycjami VAT?") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Try
            Funkcje.Message_Connecting()
            Dim oDataSet As New DataSetRejestryVAT
            ' The invoice is read again by id into a fresh dataset, so the delete goes through the
            ' faktury adapter on a faktury row. The grid rows come from the
            ' fk_rejestry_vat_wykaz_faktur fill.
            FakturyTableAdapter.FillBy_id_faktura(oDataSet.faktury, id_faktura)
            ' ToList copies the rows before they are deleted. Each row is marked deleted and sent
            ' at once. If no row is found, nothing is deleted and no error is shown.
            For Each oRow As DataRow In oDataSet.faktury.Rows.OfType(Of DataRow).ToList()
                oRow.Delete()
                FakturyTableAdapter.Update(oRow)
            Next
            Funkcje.Message_Clear()
            ' The list is reloaded only on success; on failure the grid still shows the invoice.
            Laduj_dane()
        Catch ex As Exception
            Funkcje.Message_NotConnected()
            Funkcje.MessageBox_Error("Nie można skasować faktury!", ex)
        End Try
    End Sub

    Private Sub Form_Closed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If oFormKontaWykaz IsNot Nothing Then
            ' The picker was created by this form in Edytuj_fakture, so it is released here,
            ' together with the form.
            oFormKontaWykaz.Dispose()
        End If
    End Sub
#End Region

End Class
