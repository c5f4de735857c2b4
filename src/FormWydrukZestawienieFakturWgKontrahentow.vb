' Builds a local report of invoices grouped by counterparty for one month and one register type,
' either purchase or sales documents. The constructor points each table adapter at the shared
' database connection. On load, the form reads the user's rights for this form, fills the lookup
' tables and preselects the month that was passed in. The prepare button fills the report data set
' from the month, register range and account range. It then passes the same filters and the print
' headers as report parameters and refreshes the viewer. Pressing Enter in an account box checks
' the typed symbol and opens an account list dialog when no account matches.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieFakturWgKontrahentow
    ''' <summary>
    ''' Key used to look up this user's permissions for the form.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_FAKTUR_WG_KONTRAHENTOW"

    Private uprawnienia As Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0

    Private typ_rejestru As TypRejestru

    ''' <summary>
    ''' Created once in the constructor and reused for every Enter lookup in the account boxes.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz

    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_typ_rejestru As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' The Integer argument is implicitly converted to the TypRejestru enum.
        typ_rejestru = par_typ_rejestru

        SQL.Connection = oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_typy_rejestrowTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wydruk_faktur_wg_kontrahentowTableAdapter.Connection = oBazaDanych.ConnectionObject
        ' The longer command timeout applies only to the report query, not to the lookup adapters.
        Fk_wydruk_faktur_wg_kontrahentowTableAdapter.mySetCommandTimeout(nCommandTimeout)

        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)
    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Laduj_dane()

        ' This must run after Laduj_dane has filled the periods table, or the combo has no item to
        ' select.
        myComboBoxMiesiac.SelectedValue = id_okres

        ' Any other register type keeps the caption set in the designer.
        If typ_rejestru = TypRejestru.Dokumenty_zakupu Then
            Text = "Zestawienie faktur zakupu wg kontrahentów"
        ElseIf typ_rejestru = TypRejestru.Dokumenty_sprzedazy Then
            Text = "Zestawienie faktur sprzedaży wg kontrahentów"
        End If

    End Sub

#Region "Funkcje procedury"

    Private Sub Laduj_dane()
        Try
            Message_Connecting()

            ' If this call or any fill below throws, the catch disables the prepare button, so no
            ' report can be requested without rights and lookup data.
            uprawnienia = DekodujUprawnienia(CStr(SQL.fk_uprawnienia_do_formularza(oBazaDanych.UserID, sygnatura)))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_typy_rejestrowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_typy_rejestrow)

            Message_Clear()

        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try

            ' Only the viewing right is checked; without it the viewer is left untouched.
            If uprawnienia.przegladanie = True Then
                ReportViewer1.Clear()

                Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                ' Blank range boxes are passed as empty strings after trimming. How an empty bound
                ' is treated depends on the query behind this adapter.
                Me.Fk_wydruk_faktur_wg_kontrahentowTableAdapter.Fill(Me.DataSetRejestryVAT.fk_wydruk_faktur_wg_kontrahentow, myComboBoxMiesiac.SelectedValue, typ_rejestru, Trim(MyStringBoxRejestr_od.Text), Trim(MyStringBoxRejestr_do.Text), Trim(MyStringBoxKonto_od.Text), Trim(MyStringBoxKonto_do.Text))

                ' The parameters repeat the filters used for the fill, so the printed header
                ' matches the data. If the header table is empty, Rows(0) throws and the catch
                ' reports the failure.
                ReportViewer1.LocalReport.SetParameters( _
                                        New ReportParameter() { _
                                            New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False), _
                                            New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False), _
                                            New ReportParameter("typ_rejestru", Trim(typ_rejestru), False), _
                                            New ReportParameter("rejestr_od", Trim(MyStringBoxRejestr_od.Text), False), _
                                            New ReportParameter("rejestr_do", Trim(MyStringBoxRejestr_do.Text), False), _
                                            New ReportParameter("konto_od", Trim(MyStringBoxKonto_od.Text), False), _
                                            New ReportParameter("konto_do", Trim(MyStringBoxKonto_do.Text), False), _
                                            New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False), _
                                            New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False), _
                                            New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False) _
                                        })


                ReportViewer1.RefreshReport()

                Message_Clear()
            Else
                MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As Exception
            Message_Clear()
            MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter validates the account symbol in either account box. Other keys pass through unchanged.
    ''' </summary>
    Private Sub myTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyStringBoxKonto_od.KeyDown, MyStringBoxKonto_do.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim oTextBox As TextBox = sender
            Dim konto_symbol_podstawowy As String
            Dim nazwa_konta As Object

            konto_symbol_podstawowy = oTextBox.Text.Trim

            If konto_symbol_podstawowy <> "" Then
                ' DBNull means no account with this symbol exists in the balance period. The user
                ' then picks one from the list, filtered by the typed text.
                If oBazaDanych.Podaj_id_konta(id_okres_bilansowy, konto_symbol_podstawowy) Is DBNull.Value Then

                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu

                    oFormKontaWykaz.Definuj_Filtr(konto_symbol_podstawowy)

                    If oFormKontaWykaz.ShowDialog() = DialogResult.OK Then
                        ' A confirmed choice replaces the typed text with the selected symbol.
                        ' Cancelling leaves the invalid text in place and shows a warning.
                        oTextBox.Text = oFormKontaWykaz.sWynik
                    Else
                        oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If

                Else
                    ' For a known account, its name is shown as a message, provided the name
                    ' lookup returns a value.
                    nazwa_konta = oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, konto_symbol_podstawowy)
                    If nazwa_konta IsNot DBNull.Value Then
                        oMdiForm.WyswietlKomunikat(nazwa_konta)
                    End If
                End If
            End If
        End If
    End Sub

#End Region

End Class
