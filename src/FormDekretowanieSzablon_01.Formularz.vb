' Drives a window for posting a document from a booking template: the user picks a place of the
' invoice type, then an operation, and that template's posting lines fill a grid with missing
' accounts flagged, which decides whether MyButtonDalej is enabled. The constructor points every
' table adapter at one shared database connection. Form_Load fills the lookup lists and restores
' the saved dates, place and operation, calling the place handler before the operation handler
' because the latter reads id_miejsce and the operations list the former fills. The problemy flag
' is shared state: a database error sets it, after which both selection handlers do nothing and
' Ustaw_klawisze locks the VAT grid keys except ESC. One-shot flags make the first entry into a
' later date field copy the document date once.
Partial Public Class FormDekretowanieSzablon_01
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_FormKontaWykaz As FormKontaWykaz)
        ' Wywołanie wymagane przez Windows Form Designer.
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' Both the accounting period and the register period start from the same argument, so
        ' LabelRejestr begins in its normal colour until one of the two period boxes changes.
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        id_okres_rejestru = par_id_okres
        oFormKontaWykaz = par_FormKontaWykaz

        ' Funkcje.SQL and every adapter share the one connection object from Stan.oBazaDanych; an
        ' adapter added to the form must be added to this list to use the same connection.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.MiejscaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.OperacjeTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_dziennikiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_rejestryTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_stawki_vatTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_kontrola_duplikatowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.VatTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        'odczytanie ustawień formularza
        Dim ParametryFormularza As Ustawienie_formularza
        ' Only the window state is taken from the saved settings here; dates and the last place
        ' and operation are restored in Form_Load, once the lists they refer to are filled.
        ParametryFormularza = Stan.oUstawienia.Odczytaj(Me.Name, New Ustawienie_formularza)
        Me.WindowState = ParametryFormularza.pFormWindowState

        ' Called while problemy is still False, so the data panel is hidden and the VAT grid is
        ' editable, with adding and deleting rows allowed.
        Ustaw_formularz(False)
        oForm_kontrola = New FormDekretowanieSzablon_01_kontrola(Me)
    End Sub


    ''' <summary>
    ''' Passed to the places query in Form_Load, so only places of this type are listed.
    ''' </summary>
    Private typ_miejsca As Integer = Stale.TypMiejsca.Faktury
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Compared with id_okres to colour LabelRejestr red when the two periods differ.
    ''' </summary>
    Private id_okres_rejestru As Integer = 0
    Private id_miejsce As Integer = 0
    Private id_operacja As Integer = 0

    Private id_konto_kontrahent As Integer = 0
    Private id_konto_kosztow As Integer = 0
    Private id_konto_pracownika As Integer = 0

    Private id_dokument As Integer = 0

    Private Suma_netto As Decimal = 0
    Private Suma_vat As Decimal = 0
    Private Suma_brutto As Decimal = 0
    Private Suma_detaliczna As Decimal = 0

    ''' <summary>
    ''' One-shot flags: while True, entering the matching date picker copies the document date into
    ''' it; the Enter handlers clear them so the copy happens once.
    ''' </summary>
    Private UstawData2 As Boolean = True
    Private UstawData3 As Boolean = True
    Private UstawTermin As Boolean = True

    ''' <summary>
    ''' Set on any database error and never cleared here; once True, both selection handlers skip
    ''' their work and Ustaw_klawisze locks DEL, INS, F9 and F12.
    ''' </summary>
    Private problemy As Boolean = False

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()

            'wczytanie powtażalnych danych
            'jako pierwsza lista rozwijalna załadowana musi być aby ustawić WIDTH
            Me.Fk_wspolne_stawki_vatTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_stawki_vat)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__nie_zamkniete(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika(Me.DataSetWspolne.fk_wspolne_dzienniki, id_okres_bilansowy, Stale.TypDziennika.Dokumenty)
            Me.Fk_wspolne_rejestryTableAdapter.FillBy__id_okres_bilansowy__typ_rejestru(Me.DataSetWspolne.fk_wspolne_rejestry, id_okres_bilansowy, -1)
            Me.MiejscaTableAdapter.FillBy_symbol__nazwa__null_id_baza(Me.DataSetDekretowanie.miejsca, typ_miejsca)

            ' id_miejsce is still 0 here, so the place box starts without a selection; the saved
            ' place is applied below.
            Me.MyComboBoxMiejsce.SelectedValue = id_miejsce
            Me.MyComboBoxOkres.SelectedValue = id_okres
            Me.MyComboBoxOkresRejestru.SelectedValue = id_okres_rejestru

            'odczytanie ustawień formularza
            Dim ParametryFormularza As Ustawienie_formularza
            ParametryFormularza = Stan.oUstawienia.Odczytaj(Me.Name, New Ustawienie_formularza)

            'odczytanie daty i ostatnio wybranego miejsca i operacji dekretowania
            DataDokumentuPicker.Value = ParametryFormularza.data1
            DataDostWykPicker.Value = ParametryFormularza.data2
            DataWplywuTb.Value = ParametryFormularza.data3
            DataWystawieniaDokZakupowegoTb.Value = ParametryFormularza.data4
            MyDataTimePickerTermin.Value = ParametryFormularza.termin
            ' A saved value of 0 means nothing was chosen. The handlers are called directly so the
            ' operations list and template grid are rebuilt for the restored values, place first
            ' because the operation handler depends on what the place handler loads.
            If ParametryFormularza.id_miejsce <> 0 Then
                Me.MyComboBoxMiejsce.SelectedValue = ParametryFormularza.id_miejsce
                Me.MyComboBoxMiejsce_SelectedIndexChanged(Me.MyComboBoxMiejsce, New System.EventArgs)
                If ParametryFormularza.id_operacja <> 0 Then
                    Me.MyComboBoxOperacja.SelectedValue = ParametryFormularza.id_operacja
                    Me.MyComboBoxOperacja_SelectedIndexChanged(Me.MyComboBoxOperacja, New System.EventArgs)
                End If
            End If

            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        ' Runs after the Try block even when loading failed, so the sums and key states reflect
        ' the current value of problemy.
        Wyswietl_sumy()
        Ustaw_klawisze(KlawiszeBlokada.Odblokowane)

        Me.MyComboBoxMiejsce.Select()
    End Sub

    Private Sub Ustaw_formularz(ByVal widoczny As Boolean)
        Me.PanelDane.Visible = widoczny
        Me.MyDataGridViewVat.ReadOnly = problemy
        Me.MyDataGridViewVat.AllowUserToAddRows = Not problemy
        Me.MyDataGridViewVat.AllowUserToDeleteRows = Not problemy

        'nie steruje tym procedur tylko bezpośrednio pole
        Me.DataSetDekretowanie.vat.id_fakturaColumn.DefaultValue = 1
    End Sub

    ''' <summary>
    ''' With Odblokowane the DEL, INS, F9 and F12 keys follow problemy; any other state locks them.
    ''' ESC stays enabled in both cases, and visibility is set only for DEL, INS, ESC and F9.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            'walidacja formularza odblokowuje 
            Me.MyBindingNavigatorGridVat.OdblokowaneDEL = Not problemy
            Me.MyBindingNavigatorGridVat.OdblokowaneINS = Not problemy
            Me.MyBindingNavigatorGridVat.OdblokowaneESC = True
            Me.MyBindingNavigatorGridVat.OdblokowaneF9 = Not problemy
            Me.MyBindingNavigatorGridVat.OdblokowaneF12 = Not problemy
        Else
            'walidacja pliku nie odblokowuje tych klawiszy
            Me.MyBindingNavigatorGridVat.OdblokowaneDEL = False
            Me.MyBindingNavigatorGridVat.OdblokowaneINS = False
            Me.MyBindingNavigatorGridVat.OdblokowaneESC = True
            Me.MyBindingNavigatorGridVat.OdblokowaneF9 = False
            Me.MyBindingNavigatorGridVat.OdblokowaneF12 = False
        End If

        Me.MyBindingNavigatorGridVat.WidoczneDEL = True
        Me.MyBindingNavigatorGridVat.WidoczneINS = True
        Me.MyBindingNavigatorGridVat.WidoczneESC = True
        Me.MyBindingNavigatorGridVat.WidoczneF9 = True
        Me.MyBindingNavigatorGridVat.OpisF9 = "Arkusz (F9)"
    End Sub

    Private Sub MyComboBoxMiejsce_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyComboBoxMiejsce.SelectedIndexChanged
        If problemy Then
            Exit Sub
        End If
        Try
            Funkcje.Message_Connecting()
            ' Dalej stays disabled until an operation whose template has lines and no missing
            ' accounts is picked.
            Me.MyButtonDalej.Enabled = False
            id_miejsce = Me.MyComboBoxMiejsce.SelectedValue
            id_operacja = 0
            ' Reset both before and after the refill, so the operation box shows no selection once
            ' its list has been replaced.
            Me.MyComboBoxOperacja.SelectedValue = 0
            Me.OperacjeTableAdapter.FillBy_id_miejsce(Me.DataSetDekretowanie.operacje, id_miejsce)
            Me.MyComboBoxOperacja.SelectedValue = 0
            ' The loop bound is read once, so for a grid of 3 rows RemoveAt(0) runs three times
            ' and empties it; always removing index 0 avoids skipping rows as indexes shift.
            For i As Integer = 1 To Me.DataGridViewDekret.Rows.Count
                Me.DataGridViewDekret.Rows.RemoveAt(0)
            Next
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Unlike the operation handler, no error box is shown here, only the status message.
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub MyComboBoxOperacja_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyComboBoxOperacja.SelectedIndexChanged
        Dim DekretRow As DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyRow
        Dim i As Integer
        ' This is the value given to Dalej.Enabled. It drops to False on the first missing account
        ' and never returns to True in this pass.
        Dim poprawnosc As Boolean = True
        ' Nothing is loaded for an empty selection (0) or after an earlier failure; the grid and
        ' Dalej then keep their previous state.
        If (Me.MyComboBoxOperacja.SelectedValue <> 0 And problemy = False) Then
            Try
                Funkcje.Message_Connecting()
                id_operacja = Me.MyComboBoxOperacja.SelectedValue

                For i = 1 To Me.DataGridViewDekret.Rows.Count
                    Me.DataGridViewDekret.Rows.RemoveAt(0)
                Next

                ' Template lines are looked up by place, operation and accounting period, so the
                ' same operation can give different lines in different periods.
                Me.Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter.Fill(Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety, id_miejsce, id_operacja, id_okres_bilansowy)
                For Each DekretRow In Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety
                    DataGridViewDekret.Rows.Add(1)
                    ' strona 1 puts the account in column 0, any other value in column 1. An
                    ' account is flagged only when konto_istnieje is 0 and its text contains none
                    ' of KONTRAHENT, KOSZTY or PRACOWNIK, so such placeholder entries pass even
                    ' though they are not in the plan.
                    If DekretRow.strona = 1 Then
                        DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(0).Value = DekretRow.konto
                        If DekretRow.konto_istnieje = 0 And Not (InStr(DekretRow.konto, "KONTRAHENT") > 0 Or InStr(DekretRow.konto, "KOSZTY") > 0 Or InStr(DekretRow.konto, "PRACOWNIK") > 0) Then
                            DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(0).ErrorText = "Brak konta w planie kont !"
                            poprawnosc = False
                        End If
                    Else
                        DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(1).Value = DekretRow.konto
                        If DekretRow.konto_istnieje = 0 And Not (InStr(DekretRow.konto, "KONTRAHENT") > 0 Or InStr(DekretRow.konto, "KOSZTY") > 0 Or InStr(DekretRow.konto, "PRACOWNIK") > 0) Then
                            DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(1).ErrorText = "Brak konta w planie kont !"
                            poprawnosc = False
                        End If
                    End If
                    ' Columns 2 to 4 are filled for every line on either side: the direction in
                    ' upper case, the amount element symbol and the condition element symbol.
                    DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(2).Value = UCase(DekretRow.kierunek)
                    DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(3).Value = DekretRow.symbol_elementu_kwota
                    DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(4).Value = DekretRow.symbol_elementu_warunek

                Next
                ' A template with no lines disables Dalej even though poprawnosc is still True.
                If Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows.Count <> 0 Then
                    Me.MyButtonDalej.Enabled = poprawnosc
                Else
                    Me.MyButtonDalej.Enabled = False
                End If
                Funkcje.Message_Clear()
            Catch ex As Exception
                problemy = True
                ' This handler shows the exception in a box before the status message; problemy is
                ' already set so later selections are ignored.
                Funkcje.MessageBox_Error(ex)
                Funkcje.Message_NotConnected()
            End Try
        End If
    End Sub

    Private Sub MyComboBoxOkres_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyComboBoxOkres.SelectedIndexChanged
        id_okres = Me.MyComboBoxOkres.SelectedValue
        ' Example: accounting period 5 with register period 6 turns LabelRejestr red; choosing 6
        ' in either box restores the normal text colour.
        If id_okres <> id_okres_rejestru Then
            Me.LabelRejestr.ForeColor = Color.Red
        Else
            Me.LabelRejestr.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub MyComboBoxOkresRejestru_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyComboBoxOkresRejestru.SelectedIndexChanged
        ' Mirrors the accounting period handler so the label colour is right whichever box changed
        ' last.
        id_okres_rejestru = Me.MyComboBoxOkresRejestru.SelectedValue
        If id_okres <> id_okres_rejestru Then
            Me.LabelRejestr.ForeColor = Color.Red
        Else
            Me.LabelRejestr.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub MyDataTimePickerData2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataDostWykPicker.Enter
        ' The first entry into this picker copies the document date into all four later date
        ' fields and clears every flag, so entering those fields afterwards does not overwrite
        ' values the user has since edited.
        If UstawData2 Then
            Me.DataDostWykPicker.Value = Me.DataDokumentuPicker.Value
            Me.DataWplywuTb.Value = Me.DataDokumentuPicker.Value
            Me.DataWystawieniaDokZakupowegoTb.Value = Me.DataDokumentuPicker.Value
            Me.MyDataTimePickerTermin.Value = Me.DataDokumentuPicker.Value
            UstawData2 = False
            UstawData3 = False
            UstawTermin = False
        End If
    End Sub

    Private Sub MyDataTimePickerData3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataWplywuTb.Enter
        ' Copies the document date into this field and the due date only if the delivery date
        ' field has not been entered first.
        If UstawData3 Then
            Me.DataWplywuTb.Value = Me.DataDokumentuPicker.Value
            Me.MyDataTimePickerTermin.Value = Me.DataDokumentuPicker.Value
            UstawData3 = False
            UstawTermin = False
        End If
    End Sub

    ''' <summary>
    ''' Shares UstawData3 with the receipt date field, so entering either one consumes the copy for
    ''' both; the other keeps its current value, such as the date restored from settings.
    ''' </summary>
    Private Sub DataWystawieniaDokZakupowegoTb_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataWystawieniaDokZakupowegoTb.Enter
        'jeszcze nie ustawiona
        If UstawData3 Then
            Me.DataWystawieniaDokZakupowegoTb.Value = Me.DataDokumentuPicker.Value
            Me.MyDataTimePickerTermin.Value = Me.DataDokumentuPicker.Value
            UstawData3 = False
            UstawTermin = False
        End If
    End Sub
End Class
