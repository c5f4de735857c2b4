' Builds a receivables report in a WinForms ReportViewer for one balance period and one month. The
' constructor stores both period ids and points every table adapter at the shared database
' connection. Load then fills the lookup tables and the user's permissions before picking default
' filter values. The prepare button checks view permission, fills the report table with the chosen
' filters and sends fourteen report parameters. A drillthrough opens a text editor instead of
' another report, and Enter in the account boxes checks the typed account or offers the account
' list.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukWezwanDoZaplaty

    ''' <summary>
    ''' Form signature passed to fk_uprawnienia_do_formularza in Laduj_dane to look up the current
    ''' user's rights for this form.
    ''' </summary>
    Dim sygnatura As String = "WEZWANIA_DO_ZAPLATY"
    ''' <summary>
    ''' Decoded in Laduj_dane: przegladanie gates report preparation, and edycja is handed to the
    ''' text editor opened on drillthrough.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia

    Dim id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Period ids set only by the constructor; id_okres also preselects the month combo on load.
    ''' </summary>
    Dim id_okres As Integer = 0

    ''' <summary>
    ''' Built once with data loading set to Nie and reused by the Enter handler for every account
    ''' lookup, so each lookup reconfigures it first.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz

    Sub New(ByVal par_id_okres_bilansowy As Integer, _
            ByVal par_id_okres As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' All adapters must share this connection before Load calls Laduj_dane, or their Fill
        ' calls have no connection to run on.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ObiektyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_wezwania_do_zaplatyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the longer Stan.nCommandTimeout, as its query covers the
        ' whole filter range.
        Fk_wydruk_wezwania_do_zaplatyTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydruk_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Data must be loaded first so the SelectedValue assignments below can match rows in the
        ' bound tables.
        Laduj_dane()
        ' Any value missing from a list, for example after a failed load, is ignored and leaves
        ' that combo as it was.
        Try
            myComboBoxMiesiac.SelectedValue = id_okres
            MyComboBoxWaluta.SelectedValue = "-1"
            If Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0 Then
                ' The first synthetic account becomes the default only when at least one account
                ' was loaded.
                myComboBoxKontoSyntetyczne.SelectedValue = Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Item(0).Item("id_konto_syntetyczne").ToString
            End If
        Catch ex As Exception
            'nic nie rob
        End Try
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' If this or any Fill throws, the catch disables the prepare button, so no report can
            ' be built from partial data.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_dane_firmyTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_dane_firmy)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)
            Funkcje.Message_Clear()
        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As System.Object, e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try

            If uprawnienia.przegladanie Then

                ' Fallback bounds: the lower one is used when the "from" picker is unchecked,
                ' while the upper one is always replaced by the "to" picker below.
                Dim termin_platnosci_od As Date = New Date(2000, 1, 1)
                Dim termin_platnosci_do As Date = New Date(2099, 1, 1)


                ReportViewer1.Clear()

                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                If MyDataTimePickerTermin_platnosci_od.Checked = True Then
                    termin_platnosci_od = Funkcje.DataBezCzasu(MyDataTimePickerTermin_platnosci_od.Value)
                End If

                termin_platnosci_do = Funkcje.DataBezCzasu(MyDataTimePickerTermin_platnosci_do.Value)


                ' Refreshed on every click, together with the report table, before the report is
                ' rendered.
                ObiektyTableAdapter.FillBy__wezwanie_do_zaplaty(Me.DataSetWspolne.obiekty)

                ' Val turns the combo values into numbers, and the checkbox becomes 1 or 0; the
                ' account range is sent as typed, untrimmed.
                Fk_wydruk_wezwania_do_zaplatyTableAdapter.Fill(Me.DataSetRozrachunki.fk_wydruk_wezwania_do_zaplaty, _
                                                               id_okres_bilansowy, _
                                                               Val(myComboBoxMiesiac.SelectedValue), _
                                                               Val(myComboBoxKontoSyntetyczne.SelectedValue), _
                                                               myMaskedTextBoxKontoOd.Text, _
                                                               myMaskedTextBoxKontoDo.Text, _
                                                               termin_platnosci_od, _
                                                               termin_platnosci_do, _
                                                               IIf(myCheckBoxIgnorujW.Checked = True, 1, 0), _
                                                               Val(MyComboBoxWaluta.SelectedValue))

                ' The upper bound of 13 gives fourteen slots, indexes 0 to 13, and each one is
                ' filled before SetParameters.
                Dim parametry(13) As Microsoft.Reporting.WinForms.ReportParameter
                parametry(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                parametry(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parametry(2) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                parametry(3) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                ' Dates are sent as text in the current culture's format, not as Date values.
                parametry(4) = New ReportParameter("data_od", termin_platnosci_od.ToString, False)
                parametry(5) = New ReportParameter("data_do", termin_platnosci_do.ToString, False)
                parametry(6) = New ReportParameter("id_konto_syntetyczne", Trim(myComboBoxKontoSyntetyczne.SelectedValue), False)
                parametry(7) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                parametry(8) = New ReportParameter("ignoruj_w", IIf(myCheckBoxIgnorujW.Checked = True, "1", "0").ToString, False)
                ' Both headers come from the first row of the header table; if that table is
                ' empty, Rows(0) throws and the catch reports the error.
                parametry(9) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                parametry(10) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                parametry(11) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                ' Always "1" from this form, whatever the user's rights.
                parametry(12) = New ReportParameter("dozwolona_konfiguracja", "1", False)
                parametry(13) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                ReportViewer1.LocalReport.SetParameters(parametry)

                ReportViewer1.RefreshReport()

                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
                Exit Sub
            End If
        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough
        Dim oform As FormTeksty
        ' The editor gets this form's edit permission, so users without edycja get it only as
        ' passed here.
        oform = New FormTeksty("wezwanie_do_zaplaty", "Wezwanie do zapłaty", uprawnienia.edycja)
        oform.ShowDialog()
        oform.Dispose()
        ' Cancelling stops the viewer from opening its own drillthrough report after the modal
        ' editor closes.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Handles Enter in either account box; empty text is ignored.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim txtpole As MaskedTextBox
            txtpole = CType(sender, MaskedTextBox)
            Dim sKonto As String = txtpole.Text.Trim
            If sKonto <> "" Then
                ' A DBNull id means the typed account is unknown in this balance period, so the
                ' list opens filtered by the typed text in read-only pick mode.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sKonto) Is System.DBNull.Value Then
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(sKonto)
                    If oFormKontaWykaz.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' On OK the box gets the chosen account; on any other result the text
                        ' stays and a warning is shown.
                        txtpole.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    ' For a known account, its name is shown through the main window's message,
                    ' unless the name is DBNull.
                    Dim oNazwa_konta As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sKonto)
                    If oNazwa_konta Is System.DBNull.Value = False Then
                        Stan.oMdiForm.WyswietlKomunikat(oNazwa_konta)
                    End If
                End If
            End If

        End If
    End Sub

End Class
