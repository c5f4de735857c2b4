' Edits one accounting document: the header row from the dokumenty table and its entry lines in
' the dekrety grid, for a given balance period, period and journal. The constructor stores the ids
' and the mode and picks the permission key from the journal type. Load then gives every table
' adapter the shared connection and calls Laduj_dane, Ustaw_formularz, Ustaw_klawisze and
' Ustaw_focus in that order; Laduj_dane must run first because it fills the uprawnienia used by
' the other two. The par_problemy and par_zamkniety flags are shared state: either one locks the
' header controls, the grid and most navigator keys. The grid's Enter and Leave events unlock and
' lock the function keys, and KeyDown sends each key to its dialog or action.
Imports System.Data.SqlClient

Partial Public Class FormDokumentyEdycja
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Permission key passed to fk_uprawnienia_do_formularza; it stays "DOKUMENTY_" when the
    ''' journal type is neither Dokumenty nor KorektyBO.
    ''' </summary>
    Dim sygnatura As String = "DOKUMENTY_"
    Dim id_okres As Integer = 0
    Dim id_okres_bilansowy As Integer = 0
    Dim id_dokument As Integer = 0
    Dim id_dziennik As Integer = 0
    Dim typ_dziennika As Integer = 0
    ''' <summary>
    ''' Starts as True, so the period counts as closed until Ustaw_formularz reads its real state
    ''' from the database.
    ''' </summary>
    Dim par_zamkniety As Boolean = True
    ''' <summary>
    ''' Set by any caught failure; once True, editing stays disabled and the header shows "Error
    ''' !!!".
    ''' </summary>
    Dim par_problemy As Boolean = False
    Dim sOstatnioWybraneKonto As String = Nothing
    Dim pom_enter As Boolean = False

    Dim cellColumnIndex As Integer = -1
    Dim cellRowIndex As Integer = -1
    Dim licznik As Integer = 0


#Region "EVENT ZMIENIONONAGLOWEK"

#End Region


#Region "KONSTRUKTOR"
    ''' <summary>
    ''' Only stores its arguments and reads saved settings; all database work waits for Load, so no
    ''' adapter has a connection yet.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_id_dziennik As Integer, ByVal par_typ_dziennika As Integer, ByVal par_id_dokument As Integer, ByVal par_Tryb As Tryb, par_FormKontaWykaz As FormKontaWykaz)

        ' To jest wymagane przez Windows Form Designer.
        InitializeComponent()

        ' A failure here only sets par_problemy and reports it, so the form still opens, but
        ' locked.
        Try
            Me.SetStyle(ControlStyles.StandardDoubleClick, True)
            Me.SetStyle(ControlStyles.StandardClick, True)
            Me.SetStyle(ControlStyles.ContainerControl, True)
            '------------------------------------------------------------------------------
            typ_dziennika = par_typ_dziennika
            id_okres_bilansowy = par_id_okres_bilansowy
            id_dokument = par_id_dokument
            id_okres = par_id_okres
            id_dziennik = par_id_dziennik
            oTryb = par_Tryb
            oFormKontaWykaz = par_FormKontaWykaz
            '------------------------------------------------------------------------------
            If par_typ_dziennika = Stale.TypDziennika.Dokumenty Then
                sygnatura = "DOKUMENTY_KSIEGOWE"
            ElseIf par_typ_dziennika = Stale.TypDziennika.KorektyBO Then
                sygnatura = "DOKUMENTY_BO"
            End If
            '------------------------------------------------------------------------------

            Dim obj As New Ustawienie_formularza
            ' Only the window state is taken from these saved settings here; Laduj_dane reads the
            ' same settings again for the new-document defaults.
            obj = CType(oUstawienia.Odczytaj(Me.Name, obj), Ustawienie_formularza)
            With obj
                Me.WindowState = .pFormWindowState
            End With

        Catch oException As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(oException)
        End Try
    End Sub

#End Region


#Region "LOAD"
    Private Sub FormDokumentyEdycja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                Handles MyBase.Load
        ' Every adapter must get the shared connection before Laduj_dane fills from it.
        Try
            SQL.Connection = oBazaDanych.ConnectionObject
            Me.Fk_wspolne_walutyTableAdapter.Connection = oBazaDanych.ConnectionObject
            Me.DokumentyTableAdapter.Connection = oBazaDanych.ConnectionObject
            Me.Fk_wspolne_dziennikiTableAdapter.Connection = oBazaDanych.ConnectionObject
            Me.DekretyTableAdapter.Connection = oBazaDanych.ConnectionObject
            Me.Fk_wspolne_sposoby_zaplatyTableAdapter.Connection = oBazaDanych.ConnectionObject
            Me.Fk_wspolne_kontrola_duplikatowTableAdapter.Connection = oBazaDanych.ConnectionObject
            Laduj_dane()
        Catch ex As Exception
            ' This path does not close the form; the second block below still runs and, with
            ' par_problemy set, shows a locked form marked "Error !!!".
            par_problemy = True
            MessageBox.Show("Wystapił problem z dostepem do bazy danych (1) !")
        End Try

        ' Unlike the block above, a failure here reports the exception and closes the form.
        Try
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Zablokowane)
            Ustaw_focus()
            ObliczSumy()
        Catch exSQL As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(exSQL)
            Me.Close()
        End Try
    End Sub

    Private Sub Laduj_dane()
        Try
            ' This adapter gets its connection here rather than in Load, just before its Fill.
            Me.Rodzaje_DokumentowTableAdapter.Connection = oBazaDanych.ConnectionObject
            Me.Rodzaje_DokumentowTableAdapter.Fill(Me.DataSetDokumentyEdycja.Rodzaje_Dokumentow)

            ' The decoded rights give uprawnienia.edycja, which Ustaw_formularz and Ustaw_klawisze
            ' combine with the period and error flags.
            uprawnienia = Funkcje.DekodujUprawnienia(SQL.fk_uprawnienia_do_formularza(oBazaDanych.UserID, sygnatura))

            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_pln(Me.DataSetWspolne.fk_wspolne_waluty)
            Me.Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika(Me.DataSetWspolne.fk_wspolne_dzienniki, id_okres_bilansowy, typ_dziennika)
            Me.Fk_wspolne_sposoby_zaplatyTableAdapter.FillBy__plus_null(Me.DataSetWspolne.fk_wspolne_sposoby_zaplaty)

            ' Edit mode loads the stored document by id_dokument and clears the column defaults
            ' that new-document mode would otherwise supply.
            If oTryb = Tryb.Modyfikacja Then
                Me.DataSetDokumentyEdycja.dokumenty.id_okresColumn.DefaultValue = Nothing
                Me.DataSetDokumentyEdycja.dokumenty.numer_wewnetrznyColumn.DefaultValue = Nothing
                Me.DataSetDokumentyEdycja.dokumenty.data_dokumentuColumn.DefaultValue = Nothing
                Me.DataSetDokumentyEdycja.dokumenty.data_ksiegowaniaColumn.DefaultValue = Nothing
                Me.DataSetDokumentyEdycja.dokumenty.termin_platnosciColumn.DefaultValue = Nothing
                Me.DataSetDokumentyEdycja.dokumenty.dokumentColumn.DefaultValue = Nothing
                Me.DataSetDokumentyEdycja.dokumenty.id_sposob_zaplatyColumn.DefaultValue = Nothing
                Me.DokumentyTableAdapter.FillBy_id_dokument(Me.DataSetDokumentyEdycja.dokumenty, id_dokument)
                Dim myRowDokumenty As DataSetDokumentyEdycja.dokumentyRow
                ' Takes the first row of the fill; if the id matched no row, Rows(0) throws and
                ' the outer Catch flags par_problemy.
                myRowDokumenty = CType(Me.DataSetDokumentyEdycja.dokumenty.Rows(0), DataSetDokumentyEdycja.dokumentyRow)
                ' On a typed DataSet row, reading a DBNull column through its property throws, so
                ' the Catch acts as a null test: a document with no operation date gets its
                ' document date, e.g. 2 March stays 2 March.
                Try
                    Dim dataOperacji As Date = myRowDokumenty.data_operacji
                Catch ex As Exception
                    myRowDokumenty.data_operacji = myRowDokumenty.data_dokumentu
                End Try


                ' Runs after the fill, so the current binding row is the loaded document and its
                ' id becomes the default id_dokument of new entry lines.
                Ustaw_id_dokument()
                Me.DekretyTableAdapter.FillBy_id_dokument(Me.DataSetDokumentyEdycja.dekrety, id_dokument)

            ElseIf oTryb = Tryb.Wprowadzanie Then
                Me.DataSetDokumentyEdycja.dokumenty.id_okresColumn.DefaultValue = id_okres
                Me.DataSetDokumentyEdycja.dokumenty.numer_wewnetrznyColumn.DefaultValue = 0
                Dim obj As New Ustawienie_formularza
                obj = CType(oUstawienia.Odczytaj(Me.Name, obj), Ustawienie_formularza)
                Me.DataSetDokumentyEdycja.dokumenty.data_dokumentuColumn.DefaultValue = obj.data_dokumentu
                Me.DataSetDokumentyEdycja.dokumenty.termin_platnosciColumn.DefaultValue = obj.termin_platnosci
                ' This operation-date default is replaced further down by obj.dataDokWyst, which
                ' is the one in effect when AddNew runs.
                Me.DataSetDokumentyEdycja.dokumenty.data_operacjiColumn.DefaultValue = obj.data_dokumentu
                Me.DataSetDokumentyEdycja.dokumenty.dokumentColumn.DefaultValue = ""
                Me.DataSetDokumentyEdycja.dokumenty.id_rodzaj_dokumentuColumn.DefaultValue = obj.idRodzajDokumentu
                Me.DataSetDokumentyEdycja.dokumenty.data_ksiegowaniaColumn.DefaultValue = Today
                Me.DataSetDokumentyEdycja.dokumenty.id_dziennikColumn.DefaultValue = id_dziennik
                Me.DataSetDokumentyEdycja.dokumenty.id_sposob_zaplatyColumn.DefaultValue = Nothing
                Me.DataSetDokumentyEdycja.dokumenty.data_operacjiColumn.DefaultValue = obj.dataDokWyst

                ' Runs before AddNew, so it sees the binding's current row as it is before the new
                ' document exists; with no current row the dekrety id_dokument default is cleared.
                Ustaw_id_dokument()

                Me.DokumentyBindingSource.AddNew()
            End If


        Catch Problem As Exception
            ' Errors here only set the flag and show a message; Load continues and Ustaw_formularz
            ' then locks the form.
            par_problemy = True
            MessageBox.Show("Wystapił problem z dostępem do bazy danych (2)!")
        End Try
    End Sub
#End Region


    Private Sub Ustaw_formularz()
        Try
            If typ_dziennika = Stale.TypDziennika.Dokumenty Then
                Me.Text = "Dokumenty księgowe "
            ElseIf typ_dziennika = Stale.TypDziennika.KorektyBO Then
                Me.Text = "Bilans otwarcia / Korekty bilansu otwarcia "
            End If

            ' Reads whether the period is closed; a closed period shows "ARCHIWUM" and disables
            ' editing below.
            par_zamkniety = SQL.fk_wspolne_stan_okresu(id_okres)

            If par_problemy = True Then
                Me.Naglowek.Napis3.Text = "Error !!!"
            Else
                If par_zamkniety = True Then
                    Me.Naglowek.Napis3.Text = "ARCHIWUM"
                Else
                    Me.Naglowek.Napis3.Text = ""
                End If
            End If

            ' Each header control is editable only when the period is open, no error has occurred
            ' and the user has edit rights, all three at once.
            Id_dziennikComboBox.Enabled = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
            Numer_dokumentuMaskedTextBox.Enabled = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
            Data_dokumentuDateTimePicker.Enabled = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
            Termin_platnosciDateTimePicker.Enabled = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
            DokumentMyStringBox.Enabled = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
            Id_sposob_zaplatyComboBox.Enabled = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)

            ' The grid is read-only if any one of the three conditions fails, which is the inverse
            ' of the Enabled rule above.
            DekretyMyDataGridView.ReadOnly = par_zamkniety Or par_problemy Or Not uprawnienia.edycja
            ' The designer makes each column read-only too, which .NET ignores in a read-only grid and
            ' Mono keeps: the visible columns follow the grid (a hidden one may be a read-only field).
            For Each kolumna As DataGridViewColumn In DekretyMyDataGridView.Columns
                If kolumna.Visible Then kolumna.ReadOnly = DekretyMyDataGridView.ReadOnly
            Next
            DekretyMyDataGridView.AllowUserToAddRows = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
            DekretyMyDataGridView.AllowUserToDeleteRows = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
            ' Set after the loop, because the loop would otherwise make this visible column
            ' editable again whenever the grid is editable.
            DataGridViewTextBoxColumn_numer_pozycji.ReadOnly = True
            DekretyMyBindingNavigator.BindingNavigatorF4.Text = "VAT (F4)"
            DekretyMyBindingNavigator.BindingNavigatorF5.Text = "Konta (F5)"
            DekretyMyBindingNavigator.BindingNavigatorF6.Text = "Rozlicz (F6)"
            DekretyMyBindingNavigator.BindingNavigatorF10.Text = "Nagłówek (F10)"
            DekretyMyBindingNavigator.BindingNavigatorF12.Text = "Powiel (F12)"
            DekretyMyBindingNavigator.BindingNavigatorF8.Text = "Pobierz (F8)"

        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Odblokowane applies when the grid has focus and Zablokowane when it loses it. Some keys
    ''' depend on the period, error and permission flags, and the visibility settings after the If
    ''' apply in both states.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        Try
            If nStan = Blokada.Odblokowane Then
                DekretyMyBindingNavigator.OdblokowaneDEL = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
                DekretyMyBindingNavigator.OdblokowaneINS = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
                DekretyMyBindingNavigator.OdblokowaneESC = True
                DekretyMyBindingNavigator.OdblokowaneF10 = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
                DekretyMyBindingNavigator.OdblokowaneF12 = (Not par_zamkniety) And (Not par_problemy) And (uprawnienia.edycja)
                ' The VAT dialog key depends only on the journal type and the error flag, so it
                ' stays available in a closed period or without edit rights.
                DekretyMyBindingNavigator.OdblokowaneF4 = (typ_dziennika = Stale.TypDziennika.Dokumenty) And Not par_problemy
                DekretyMyBindingNavigator.OdblokowaneF5 = True
                ' Settlement needs an open period and no error, but not edit rights.
                DekretyMyBindingNavigator.OdblokowaneF6 = (Not par_zamkniety) And (Not par_problemy)
                DekretyMyBindingNavigator.OdblokowaneF8 = True

            Else
                ' F8 is not set in this branch and keeps its previous enabled state.
                DekretyMyBindingNavigator.OdblokowaneDEL = False
                DekretyMyBindingNavigator.OdblokowaneINS = False
                DekretyMyBindingNavigator.OdblokowaneESC = False
                DekretyMyBindingNavigator.OdblokowaneF10 = False
                DekretyMyBindingNavigator.OdblokowaneF12 = False
                DekretyMyBindingNavigator.OdblokowaneF4 = False
                DekretyMyBindingNavigator.OdblokowaneF5 = False
                DekretyMyBindingNavigator.OdblokowaneF6 = False
            End If
            ' Enter is always disabled and hidden, whatever the state.
            DekretyMyBindingNavigator.OdblokowaneENT = False
            DekretyMyBindingNavigator.OdblokowaneMOVE = True
            DekretyMyBindingNavigator.WidoczneDEL = True
            DekretyMyBindingNavigator.WidoczneINS = True
            DekretyMyBindingNavigator.WidoczneENT = False
            DekretyMyBindingNavigator.WidoczneESC = True
            DekretyMyBindingNavigator.WidoczneF10 = True
            DekretyMyBindingNavigator.WidoczneF12 = True
            DekretyMyBindingNavigator.WidoczneF4 = True
            DekretyMyBindingNavigator.WidoczneF5 = True
            DekretyMyBindingNavigator.WidoczneF6 = True
            DekretyMyBindingNavigator.WidoczneF8 = True
        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' In edit mode focus ends on the grid, which raises Grid_Focus_Enter and unlocks the keys; in
    ''' new mode it stays on the journal combo box so the header is filled first.
    ''' </summary>
    Private Sub Ustaw_focus()
        Try
            Me.Id_dziennikComboBox.Select()
            If oTryb = Tryb.Modyfikacja Then
                Me.DekretyMyDataGridView.Select()
            ElseIf oTryb = Tryb.Wprowadzanie Then
                Me.Id_dziennikComboBox.Select()
            End If
        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current document's id into both the dekrety id_dokument default and the
    ''' id_dokument field, so new lines and the F4 dialog refer to the same document.
    ''' </summary>
    Private Sub Ustaw_id_dokument()
        Try
            Dim drv As DataRowView
            Dim myRow As DataSetDokumentyEdycja.dokumentyRow
            drv = DirectCast(Me.DokumentyBindingSource.Current, DataRowView)
            If (drv IsNot Nothing) Then
                myRow = DirectCast(drv.Row, DataSetDokumentyEdycja.dokumentyRow)
                Me.DataSetDokumentyEdycja.dekrety.id_dokumentColumn.DefaultValue = myRow.id_dokument
                id_dokument = myRow.id_dokument
            Else
                Me.DataSetDokumentyEdycja.dekrety.id_dokumentColumn.DefaultValue = Nothing
            End If
        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks the keys first, then calls Zapisz_naglowek; when that returns False, focus is sent
    ''' back to the journal combo box, which raises Leave and locks the keys again.
    ''' </summary>
    Private Sub Grid_Focus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                                Handles DekretyMyDataGridView.Enter
        Try
            ' The color returned here is kept in pom_kolor and given back to Focus_Leave_Color
            ' when the grid loses focus.
            pom_kolor = Focus_Enter_Color(sender)
            Ustaw_klawisze(Blokada.Odblokowane)

            If Not Zapisz_naglowek() Then
                Id_dziennikComboBox.Select()
            End If


        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try

    End Sub

    Private Sub Grid_Focus_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                                Handles DekretyMyDataGridView.Leave
        Try
            Focus_Leave_Color(sender, pom_kolor)
            Ustaw_klawisze(Blokada.Zablokowane)
        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    Private Sub Grid_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                                                                Handles DekretyMyDataGridView.KeyDown
        Try
            ' Keys already handled elsewhere are skipped; only F10 marks the key as handled here.
            If Not e.Handled Then

                If e.KeyCode = Keys.F10 Then
                    Id_dziennikComboBox.Select()
                    e.Handled = True
                ElseIf e.KeyCode = Keys.Escape Then
                    Me.Close()
                ElseIf e.KeyCode = Keys.F4 Then
                    ' The VAT invoice dialog gets this document's id. Its PobierzNaglowek event is
                    ' wired to this form only while the modal dialog is open, then unwired and the
                    ' dialog disposed.
                    Dim oFormRejestryVatFakturyEdycja As New FormRejestryVatFakturyEdycja(id_okres_bilansowy, id_okres, 0, 0, 0, id_dokument, FormRejestryVatFakturyEdycja.TrybEdycji.Nieokreslony, oFormKontaWykaz)
                    AddHandler oFormRejestryVatFakturyEdycja.PobierzNaglowek, AddressOf PobierzNaglowekHandler
                    oFormRejestryVatFakturyEdycja.ShowDialog(Me)
                    RemoveHandler oFormRejestryVatFakturyEdycja.PobierzNaglowek, AddressOf PobierzNaglowekHandler
                    oFormRejestryVatFakturyEdycja.Dispose()

                ElseIf e.KeyCode = Keys.F8 Then
                    GetFromKsef()
                ElseIf e.KeyCode = Keys.F5 Then
                    ' Reuses the accounts list instance passed to the constructor and switches it
                    ' to the mode without account choice; it is not disposed here, because this
                    ' form does not own it.
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.BezWyboruKonta
                    oFormKontaWykaz.ShowDialog()
                ElseIf e.KeyCode = Keys.F6 Then
                    ' Settlement runs only when myZapisz returns False. Each side of the current
                    ' line with a non-null entry id is then checked on its own.
                    If Not DekretyMyDataGridView.myZapisz() Then
                        Dim id_konta_wn As Integer = 0
                        Dim id_konta_ma As Integer = 0
                        Dim id_dekret_wn As Integer = 0
                        Dim id_dekret_ma As Integer = 0
                        Dim drv As DataRowView
                        Dim myRow As DataSetDokumentyEdycja.dekretyRow
                        drv = DirectCast(Me.DekretyBindingSource.Current, DataRowView)
                        myRow = DirectCast(drv.Row, DataSetDokumentyEdycja.dekretyRow)
                        Try
                            If Not drv.Item("id_dekret_wn") Is DBNull.Value Then
                                id_dekret_wn = myRow.id_dekret_wn
                                ' The account number is mapped to a settlement account id; a
                                ' result of 0 or less means the account is not a settlement
                                ' account and no dialog opens for that side.
                                id_konta_wn = SQL.fk_wspolne_podaj_id_konta_rozrachunkowego(id_okres_bilansowy, myRow.konto_wn)
                                If id_konta_wn > 0 Then
                                    Dim frm As New FormRozrachunkiTransakcjeNierozliczone(id_okres_bilansowy, _
                                                                                          id_okres, _
                                                                                          id_konta_wn, _
                                                                                          id_dekret_wn)
                                    frm.ShowDialog()
                                    frm.Dispose()
                                End If
                            End If

                            If Not drv.Item("id_dekret_ma") Is DBNull.Value Then
                                id_dekret_ma = myRow.id_dekret_ma
                                id_konta_ma = SQL.fk_wspolne_podaj_id_konta_rozrachunkowego(id_okres_bilansowy, myRow.konto_ma)
                                If id_konta_ma > 0 Then
                                    Dim frm As New FormRozrachunkiTransakcjeNierozliczone(id_okres_bilansowy, _
                                                                                          id_okres, _
                                                                                          id_konta_ma, _
                                                                                          id_dekret_ma)
                                    frm.ShowDialog()
                                    frm.Dispose()
                                End If
                            End If
                        Catch ex As Exception
                            Message_NotConnected(ex)
                        End Try
                    End If
                ElseIf e.KeyCode = Keys.F12 Then
                    Try
                        Dim empty_cell As Boolean = False
                        ' Emptiness depends on the runtime type of the value: a Decimal zero, a
                        ' blank string or DBNull counts as empty, and any other type never does,
                        ' so nothing is copied into it.
                        If DekretyMyDataGridView.CurrentCell.Value.GetType.ToString = "System.Decimal" Then
                            empty_cell = (DekretyMyDataGridView.CurrentCell.Value = 0)
                        ElseIf DekretyMyDataGridView.CurrentCell.Value.GetType.ToString = "System.String" Then
                            empty_cell = (DekretyMyDataGridView.CurrentCell.Value.ToString.Trim = "")
                        ElseIf DekretyMyDataGridView.CurrentCell.Value.GetType.ToString = "System.DBNull" Then
                            empty_cell = True
                        End If
                        If empty_cell Then
                            Dim myCurrentCellRowIndex As Integer = DekretyMyDataGridView.CurrentCell.RowIndex
                            Dim myCurrentCellColumnIndex As Integer = DekretyMyDataGridView.CurrentCell.ColumnIndex
                            Dim copy_cell As String = ""
                            Dim special_chars As String = "ęóąśłżźćńĘÓĄŚŁŻŹĆŃ"
                            ' Takes the displayed text of the same column in the row above and
                            ' escapes it for SendKeys.
                            copy_cell = UjmijZnakiSendKeys(Trim(DekretyMyDataGridView.Rows(myCurrentCellRowIndex - 1).Cells(myCurrentCellColumnIndex).EditedFormattedValue.ToString()))
                            ' If the text starts with a Polish diacritic letter, {F2} is sent
                            ' first to open the cell for editing before the letters are typed.
                            If special_chars.IndexOf(Mid(copy_cell, 1, 1)) > -1 Then
                                copy_cell = "{F2}" & copy_cell
                            End If
                            ' Caps Lock is switched off for the typing and back on afterwards, so
                            ' the letters keep the case they have in the source cell.
                            If My.Computer.Keyboard.CapsLock Then
                                copy_cell = "{CAPSLOCK}" & copy_cell & "{CAPSLOCK}"
                            End If
                            ' The text is sent as keystrokes followed by Enter, which commits the
                            ' cell. For example, "201-03" above an empty cell types 201-03 and
                            ' then Enter. The +, ^, %, ~, parentheses, brackets and braces in the
                            ' text are enclosed in braces, so SendKeys types them as literal characters.
                            My.Computer.Keyboard.SendKeys(copy_cell & vbCr)
                        End If
                    Catch ex As Exception
                    End Try
                End If

            End If
        Catch ex As Exception
            ' Any other failure in the key handler flags the form and closes it; failures in the
            ' F12 block are swallowed without a message.
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Wraps each SendKeys special character in braces and passes every other character through;
    ''' for example "a+b(1)" becomes "a{+}b{(}1{)}", and an empty string stays empty.
    ''' </summary>
    Private Function UjmijZnakiSendKeys(ByVal tekst As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In tekst
            If "+^%~(){}[]".IndexOf(c) > -1 Then
                sb.Append("{"c).Append(c).Append("}"c)
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function
End Class
