''' <summary>
''' Accounting documents of one month and one journal: typ 1 documents, typ 2 opening-balance
''' corrections. Ins adds, Enter edits (FormDokumentyEdycja), Del deletes a document with its
''' postings, F2/F3 print the PK voucher or the KP/KW slip, F5/F6 post from the invoice or the
''' cash template (documents only).
''' </summary>
Public Class FormDokumentyWykaz

    Dim sygnatura As String = "DOKUMENTY_KSIEGOWE"
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim id_dziennik As Integer = 0
    Dim typ_dziennika As Integer = 0
    Dim problemy As Boolean = False
    ''' <summary>
    ''' State of the chosen month. It starts as closed, so nothing can be changed unless the state
    ''' was actually read.
    ''' </summary>
    Dim zamkniety As Boolean = True
    ''' <summary>
    ''' False while the lists are being filled, so the combo handlers do not reload meanwhile.
    ''' </summary>
    Dim zaladowano As Boolean = False
    Dim oFormKontaWykaz As FormKontaWykaz = Nothing

    Enum Blokada As Integer
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_typ_dziennika As Integer)

        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        typ_dziennika = par_typ_dziennika
        If typ_dziennika = Stale.TypDziennika.KorektyBO Then
            sygnatura = "DOKUMENTY_BO"
            Me.Text = "Bilans otwarcia / Korekty bilansu otwarcia"
        Else
            Me.Text = "Dokumenty księgowe"
        End If

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.OkresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.DziennikiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.DokumentyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub

    Private Sub FormDokumentyWykaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()

            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            OkresyTableAdapter.FillBy_id_okres_bilansowy(Me.DataSetDokumentyWykaz.okresy, id_okres_bilansowy)
            DziennikiTableAdapter.FillBy_id_okres_bilansowy__typ_dziennika(Me.DataSetDokumentyWykaz.dzienniki, id_okres_bilansowy, CByte(typ_dziennika))

            MyComboBoxOkres.SelectedValue = id_okres
            If MyComboBoxDziennik.Items.Count > 0 Then MyComboBoxDziennik.SelectedIndex = 0
            If MyComboBoxDziennik.SelectedValue IsNot Nothing Then id_dziennik = CInt(MyComboBoxDziennik.SelectedValue)

            ' The account list is built once, without data, and reused by every document.
            oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try

        zaladowano = True
        Laduj_dane()
        DokumentyMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Reads the documents of the chosen month and journal and sets the form to the month's state.
    ''' </summary>
    Public Sub Laduj_dane(Optional ByVal par_id_dokument As Integer = 0)
        Try
            Funkcje.Message_Connecting()

            Dim okres_row As DataRow = Nothing
            If id_okres <> 0 Then okres_row = Me.DataSetDokumentyWykaz.okresy.FindByid_okres(id_okres)
            If okres_row IsNot Nothing Then
                zamkniety = CBool(okres_row("zamkniety"))
            Else
                zamkniety = True
            End If

            Me.DataSetDokumentyWykaz.dokumenty.Clear()
            If uprawnienia.przegladanie Then
                If id_dziennik <> 0 Then
                    ' Rights to the journal itself are checked as well.
                    Dim uprawnienia_dziennika As Funkcje.Uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_dziennika_by_id(Stan.oBazaDanych.UserID, id_okres_bilansowy, id_dziennik))
                    If uprawnienia_dziennika.przegladanie Then
                        DokumentyTableAdapter.FillBy_id_okres__id_dziennik(Me.DataSetDokumentyWykaz.dokumenty, id_okres, id_dziennik)
                    Else
                        Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania dziennika.")
                    End If
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

            If par_id_dokument <> 0 Then
                Dim pozycja As Integer = DokumentyBindingSource.Find("id_dokument", par_id_dokument)
                If pozycja >= 0 Then DokumentyBindingSource.Position = pozycja
            End If

            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try

        Ustaw_formularz()
        Ustaw_klawisze(Blokada.Odblokowane)
    End Sub

    Private Sub Ustaw_formularz()
        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' Documents are edited in their own window, the list itself is read-only.
        DokumentyMyDataGridView.ReadOnly = True
        DokumentyMyDataGridView.AllowUserToAddRows = False
        DokumentyMyDataGridView.AllowUserToDeleteRows = Not zamkniety And Not problemy And uprawnienia.usuwanie
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        Dim otwarty As Boolean = Not zamkniety And Not problemy
        Dim jest_dokument As Boolean = DokumentyBindingSource.Current IsNot Nothing

        If nStan = Blokada.Odblokowane Then
            DokumentyMyBindingNavigator.OdblokowaneINS = otwarty And uprawnienia.dodawanie And id_dziennik <> 0
            DokumentyMyBindingNavigator.OdblokowaneENT = Not problemy And jest_dokument
            DokumentyMyBindingNavigator.OdblokowaneDEL = otwarty And uprawnienia.usuwanie And jest_dokument
            DokumentyMyBindingNavigator.OdblokowaneESC = True
            DokumentyMyBindingNavigator.OdblokowaneF2 = Not problemy And jest_dokument
            DokumentyMyBindingNavigator.OdblokowaneF3 = Not problemy And jest_dokument
            ' The templates post documents only, not opening-balance corrections.
            DokumentyMyBindingNavigator.OdblokowaneF5 = otwarty And uprawnienia.dodawanie And typ_dziennika = Stale.TypDziennika.Dokumenty
            DokumentyMyBindingNavigator.OdblokowaneF6 = otwarty And uprawnienia.dodawanie And typ_dziennika = Stale.TypDziennika.Dokumenty
            DokumentyMyBindingNavigator.OdblokowaneF7 = True
            DokumentyMyBindingNavigator.OdblokowaneF8 = True
            DokumentyMyBindingNavigator.OdblokowaneF11 = Not problemy
        Else
            DokumentyMyBindingNavigator.OdblokowaneINS = False
            DokumentyMyBindingNavigator.OdblokowaneENT = False
            DokumentyMyBindingNavigator.OdblokowaneDEL = False
            DokumentyMyBindingNavigator.OdblokowaneESC = False
            DokumentyMyBindingNavigator.OdblokowaneF2 = False
            DokumentyMyBindingNavigator.OdblokowaneF3 = False
            DokumentyMyBindingNavigator.OdblokowaneF5 = False
            DokumentyMyBindingNavigator.OdblokowaneF6 = False
            DokumentyMyBindingNavigator.OdblokowaneF7 = False
            DokumentyMyBindingNavigator.OdblokowaneF8 = False
            DokumentyMyBindingNavigator.OdblokowaneF11 = False
        End If
        DokumentyMyBindingNavigator.OdblokowaneMOVE = True

        DokumentyMyBindingNavigator.WidoczneINS = True
        DokumentyMyBindingNavigator.WidoczneENT = True
        DokumentyMyBindingNavigator.WidoczneDEL = True
        DokumentyMyBindingNavigator.WidoczneESC = True
        DokumentyMyBindingNavigator.WidoczneF2 = True
        DokumentyMyBindingNavigator.WidoczneF3 = True
        DokumentyMyBindingNavigator.WidoczneF5 = (typ_dziennika = Stale.TypDziennika.Dokumenty)
        DokumentyMyBindingNavigator.WidoczneF6 = (typ_dziennika = Stale.TypDziennika.Dokumenty)
        DokumentyMyBindingNavigator.WidoczneF7 = True
        DokumentyMyBindingNavigator.WidoczneF8 = True
        DokumentyMyBindingNavigator.WidoczneF11 = True

        DokumentyMyBindingNavigator.BindingNavigatorEnt.Text = "Popraw (Enter)"
        DokumentyMyBindingNavigator.BindingNavigatorF2.Text = "Drukuj PK (F2)"
        DokumentyMyBindingNavigator.BindingNavigatorF3.Text = "Drukuj KP/KW (F3)"
        DokumentyMyBindingNavigator.BindingNavigatorF5.Text = "Faktura (F5)"
        DokumentyMyBindingNavigator.BindingNavigatorF6.Text = "Kasa (F6)"
        DokumentyMyBindingNavigator.BindingNavigatorF7.Text = "Miesiąc (F7)"
        DokumentyMyBindingNavigator.BindingNavigatorF8.Text = "Dziennik (F8)"
        DokumentyMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"
    End Sub

    Private Function Biezacy_dokument() As Integer
        If DokumentyBindingSource.Current Is Nothing Then Return 0
        Return CInt(CType(DokumentyBindingSource.Current, DataRowView)("id_dokument"))
    End Function

    ''' <summary>
    ''' Opens a document for editing (or a new one when par_id_dokument is 0) and reloads the list
    ''' when the document window closes.
    ''' </summary>
    Public Function Otworz_dokument(ByVal par_id_dokument As Integer) As FormDokumentyEdycja
        Dim oTryb As FormDokumentyEdycja.Tryb = FormDokumentyEdycja.Tryb.Modyfikacja
        If par_id_dokument = 0 Then oTryb = FormDokumentyEdycja.Tryb.Wprowadzanie

        Dim frm As New FormDokumentyEdycja(id_okres_bilansowy, id_okres, id_dziennik, typ_dziennika, par_id_dokument, oTryb, oFormKontaWykaz)
        AddHandler frm.ZmienionoNaglowek, AddressOf ZmienionoNaglowekHandler
        AddHandler frm.FormClosed, AddressOf DokumentZamknietyHandler
        nOtwarteDokumenty += 1
        ' Mono: Binding drops the formattingEnabled its constructor is given, so an empty payment
        ' date in the header threw out of the push of the row and left the controls after it (the
        ' document number) empty. The header's bindings get it back.
        ' A header combo box can also show an item it has not selected (Mono's box drops its
        ' selection on any key pressed in its text, also the Enter that leaves it): its value is
        ' then taken from the item it shows, and that Enter gives the selection back.
        Dim pole = GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Control In frm.Panel1.Controls
            For Each b As Binding In c.DataBindings
                b.FormattingEnabled = True
                If TypeOf c Is ComboBox Then AddHandler b.Parse, AddressOf WartoscPokazanejPozycji
                ' Mono writes every box into the row when the header is validated, .NET only a box
                ' changed since the row was shown in it: an opened document's box is written from its
                ' first change on (an empty payment date was saved as the box's 01.01.2008).
                If oTryb = FormDokumentyEdycja.Tryb.Modyfikacja Then
                    Dim wiazanie As Binding = b, tryb As DataSourceUpdateMode = b.DataSourceUpdateMode
                    AddHandler b.BindingComplete, Sub(o, e) If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate Then wiazanie.DataSourceUpdateMode = DataSourceUpdateMode.Never
                    System.ComponentModel.TypeDescriptor.GetEvents(c).Find(b.PropertyName & "Changed", False).AddEventHandler(c, New EventHandler(Sub(o, e) wiazanie.DataSourceUpdateMode = tryb))
                End If
            Next
            If TypeOf c Is ComboBox AndAlso pole IsNot Nothing AndAlso pole.GetValue(c) IsNot Nothing Then
                Dim lista = CType(c, ComboBox)
                AddHandler CType(pole.GetValue(c), Control).KeyPress, Sub(o, e) If e.KeyChar = ChrW(Keys.Enter) AndAlso lista.SelectedIndex < 0 Then lista.SelectedIndex = lista.FindStringExact(lista.Text)
            End If
        Next
        ' The journal and number boxes keep the focus when their check refuses them (a wrong journal
        ' symbol, number 0). Not the payment box: Mono shows no item there for an empty payment,
        ' which its check refuses.
        myComboBox.ZachowajAnulowanie(frm.Id_dziennikComboBox)
        myComboBox.ZachowajAnulowanie(frm.Numer_dokumentuMaskedTextBox)
        frm.MdiParent = Me.MdiParent
        frm.Show()
        Return frm
    End Function

    Private Sub WartoscPokazanejPozycji(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim lista = CType(CType(sender, Binding).Control, ComboBox)
        If lista.SelectedIndex >= 0 OrElse Not (e.Value Is Nothing OrElse IsDBNull(e.Value)) Then Return
        Dim i As Integer = lista.FindStringExact(lista.Text)
        If i >= 0 Then e.Value = System.ComponentModel.TypeDescriptor.GetProperties(lista.Items(i)).Find(lista.ValueMember, True).GetValue(lista.Items(i))
    End Sub

    Private nOstatniDokument As Integer = 0
    ''' <summary>
    ''' Document windows still open. They share the account list, so it is disposed only after the
    ''' list and all of them are closed.
    ''' </summary>
    Private nOtwarteDokumenty As Integer = 0

    Private Sub ZmienionoNaglowekHandler(ByVal sender As Object, ByVal e As ZmienionoNaglowekEventArgs)
        nOstatniDokument = e.id_dokument
    End Sub

    Private Sub DokumentZamknietyHandler(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        nOtwarteDokumenty -= 1
        If Me.IsDisposed Then
            If nOtwarteDokumenty = 0 And oFormKontaWykaz IsNot Nothing Then oFormKontaWykaz.Dispose()
        Else
            Dim id_dokument As Integer = nOstatniDokument
            If id_dokument = 0 Then id_dokument = Biezacy_dokument()
            Laduj_dane(id_dokument)
        End If
    End Sub

    Private Sub Drukuj(ByVal par_kpkw As Boolean, ByVal par_id_dokument As Integer)
        If par_id_dokument = 0 Then Exit Sub
        Dim frm As Form
        If par_kpkw Then
            frm = New FormWydrukKpKw(id_okres_bilansowy, id_okres, par_id_dokument, uprawnienia)
        Else
            frm = New FormWydrukPk(id_okres_bilansowy, id_okres, par_id_dokument, uprawnienia)
        End If
        frm.MdiParent = Me.MdiParent
        frm.Show()
    End Sub

    Private Sub Szablon_faktury()
        Dim frm As New FormDekretowanieSzablon_01(id_okres_bilansowy, id_okres, oFormKontaWykaz)
        frm.ShowDialog()
        frm.Dispose()
        Laduj_dane()
    End Sub

    Private Sub Szablon_kasowy()
        Dim frm As New FormDekretowanieSzablon_02(id_okres_bilansowy, id_okres, oFormKontaWykaz)
        frm.ShowDialog()
        ' "Księguj i drukuj" leaves drukuj set; the slip of the saved document is printed then.
        If frm.drukuj And frm.id_dokument <> 0 Then Drukuj(True, frm.id_dokument)
        Dim id_dokument As Integer = frm.id_dokument
        frm.Dispose()
        Laduj_dane(id_dokument)
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DokumentyMyDataGridView.KeyDown
        If Not e.Handled Then
            Try
                If e.KeyCode = Keys.Enter And e.Control Then
                    If Biezacy_dokument() <> 0 Then Otworz_dokument(Biezacy_dokument())
                    e.Handled = True
                ElseIf e.KeyCode = Keys.Insert Then
                    Otworz_dokument(0)
                    e.Handled = True
                ElseIf e.KeyCode = Keys.F2 Then
                    Drukuj(False, Biezacy_dokument())
                ElseIf e.KeyCode = Keys.F3 Then
                    Drukuj(True, Biezacy_dokument())
                ElseIf e.KeyCode = Keys.F5 Then
                    Szablon_faktury()
                ElseIf e.KeyCode = Keys.F6 Then
                    Szablon_kasowy()
                ElseIf e.KeyCode = Keys.F7 Then
                    MyComboBoxOkres.Select()
                ElseIf e.KeyCode = Keys.F8 Then
                    MyComboBoxDziennik.Select()
                ElseIf e.KeyCode = Keys.F11 Then
                    Laduj_dane(Biezacy_dokument())
                ElseIf e.KeyCode = Keys.Escape Then
                    Me.Close()
                End If
            Catch ex As Exception
                Funkcje.MessageBox_Error(ex)
            End Try
        End If
    End Sub

    Private Sub MyComboBoxOkres_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyComboBoxOkres.SelectedIndexChanged
        If zaladowano AndAlso MyComboBoxOkres.SelectedValue IsNot Nothing Then
            id_okres = CInt(MyComboBoxOkres.SelectedValue)
            Laduj_dane()
        End If
    End Sub

    Private Sub MyComboBoxDziennik_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyComboBoxDziennik.SelectedIndexChanged
        If zaladowano AndAlso MyComboBoxDziennik.SelectedValue IsNot Nothing Then
            id_dziennik = CInt(MyComboBoxDziennik.SelectedValue)
            Laduj_dane()
        End If
    End Sub

    Private Sub ComboBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyComboBoxOkres.KeyUp, MyComboBoxDziennik.KeyUp
        If e.KeyCode = Keys.Escape Then
            e.Handled = True
            DokumentyMyDataGridView.Select()
        End If
    End Sub

    Private Sub DokumentyBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DokumentyBindingSource.CurrentChanged
        If zaladowano Then Ustaw_klawisze(Blokada.Odblokowane)
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles DokumentyMyDataGridView.myAcceptDeleteRow
        If Funkcje.MessageBox_Pytanie("Skasować bieżący dokument razem z jego pozycjami?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles DokumentyMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            Me.DokumentyTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować dokumentu z bazy danych! " & vbCrLf & _
                           "Prawdopodobne przyczyny:" & vbCrLf & _
                           "- transakcja została rozliczona w rozrachunkach," & vbCrLf & _
                           "- do dokumentu zapisano fakturę w rejestrze VAT," & vbCrLf & _
                           "- do transakcji został utworzony przelew," & vbCrLf & _
                           "- wystąpił problem z dostępem do bazy danych."
        End Try
        Ustaw_klawisze(Blokada.Odblokowane)
    End Sub

    Private Sub FormDokumentyWykaz_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If oFormKontaWykaz IsNot Nothing And nOtwarteDokumenty = 0 Then oFormKontaWykaz.Dispose()
    End Sub

    Private Sub DokumentyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DokumentyMyDataGridView.DataError
        Funkcje.MessageBox_Error(e)
        e.ThrowException = False
        e.Cancel = True
    End Sub

End Class
