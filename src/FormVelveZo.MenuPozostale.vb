' Handles the remaining main-menu and toolbar clicks of this MDI main window; each handler builds
' one form and opens it. Most handlers read the current balance-period and period ids from the
' shared Stan state at the moment of the click and pass them to the new form's constructor. They
' then open it as a non-modal MDI child and increment m_ChildFormNumber. Dictionary, permission
' and opening-balance forms are instead shown modally and disposed when the dialog returns. The
' period-change handler is the only one here that writes Stan, and it refuses to run while any MDI
' child is open.
Partial Public Class FormVelveZo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens the invoice summary for sales journals. The ids are read from Stan now, so the child
    ''' keeps the period that was in force at the click even if the period changes later.
    ''' </summary>
    Private Sub ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem.Click
        Dim frm As New FormWydrukZestawienieFakturWgDziennikow(Stan.id_okres_bilansowy, Stan.id_okres, Enums.enumTypDzienników.Sprzedaż)
        ' Every non-modal handler in this file repeats this sequence. MdiParent is assigned before
        ' Show so that the form opens inside this window rather than as a separate top-level
        ' window.
        frm.MdiParent = Me
        ' In this file the counter is only ever incremented, never decremented, so it counts
        ' children opened rather than children currently open.
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Summary of settled transactions, parameterised by the same pair of period ids as the sales
    ''' summary.
    ''' </summary>
    Private Sub ZestawienieTransakcjiRozliczonychToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieTransakcjiRozliczonychToolStripMenuItem.Click
        Dim frm As New FormWydrukZestawienieTransakcjiRozliczonych(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' The opening-balance transfer dialog receives only the balance-period id, not the month-level
    ''' id. ShowDialog blocks until the dialog closes. The explicit Dispose is needed because a form
    ''' shown modally is not disposed automatically when it closes.
    ''' </summary>
    Private Sub WczytajBilansOtwarciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WczytajBilansOtwarciaToolStripMenuItem.Click
        Dim frm As New FormOkresBilansowyPrzeniesienieBo(Stan.id_okres_bilansowy)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The bank-account list depends only on the balance period, so Stan.id_okres is not passed.
    ''' </summary>
    Private Sub RachunkiBankoweToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RachunkiBankoweToolStripMenuItem1.Click
        Dim frm As New FormRozrachunkiRachunkiBankowe(Stan.id_okres_bilansowy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Wired to both the menu item and ToolStripButton8, so either control opens the incremental
    ''' posting form. Each click creates a new instance, so repeated clicks open several copies side
    ''' by side.
    ''' </summary>
    Private Sub AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem.Click, ToolStripButton8.Click
        Dim frm As New FormDekretowaniePrzyrostowe(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' The two auxiliary reports are separate form classes but receive identical period arguments.
    ''' </summary>
    Private Sub Sprawozdanie1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Sprawozdanie1ToolStripMenuItem.Click

        Dim frm As New FormWydrukSprawozdaniePomocnicze1(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()


    End Sub

    Private Sub Sprawozdanie2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Sprawozdanie2ToolStripMenuItem.Click
        Dim frm As New FormWydrukSprawozdaniePomocnicze2(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    ''' <summary>
    ''' The synthetic account list is scoped to the balance period only.
    ''' </summary>
    Private Sub KontaKsiegoweSyntetyczneToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KontaKsiegoweSyntetyczneToolStripMenuItem.Click
        Dim frm As New FormKontaSyntetyczneWykaz(Stan.id_okres_bilansowy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()


    End Sub

    ''' <summary>
    ''' This handler and the next three open posting dictionaries modally. Each receives
    ''' enumTypTransakcji.Pozycje and no period id, so they do not depend on the currently selected
    ''' period.
    ''' </summary>
    Private Sub PoleceniaKsiegowaniaToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoleceniaKsiegowaniaToolStripMenuItem2.Click
        Dim frm As New FormDekretowaniePoleceniaKsiegowania(Enums.enumTypTransakcji.Pozycje)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub KasyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KasyToolStripMenuItem.Click
        Dim frm As New FormDekretowanieMiejsca(Enums.enumTypTransakcji.Pozycje)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub OperacjeToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OperacjeToolStripMenuItem1.Click
        Dim frm As New FormDekretowanieOperacje(Enums.enumTypTransakcji.Pozycje)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub WzorceKsiegowanToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WzorceKsiegowanToolStripMenuItem2.Click
        Dim frm As New FormDekretowanieWzorceKsiegowan(Enums.enumTypTransakcji.Pozycje)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The two permission forms take no constructor arguments at all. Like the dictionaries, they
    ''' are modal and disposed after closing.
    ''' </summary>
    Private Sub GrupyUprawnienToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrupyUprawnienToolStripMenuItem.Click
        Dim frm As New FormUprawnieniaGrupyUprawnien()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub UzytkownicyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UzytkownicyToolStripMenuItem.Click
        Dim frm As New FormUprawnieniaUzytkownicy()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Four handlers share FormWydrukSprawozdanieWynikiDzialalnosci and differ only in the string
    ''' code passed as the third argument: "DETAL", "DZIERZ", "PROD" or "HURT". The form receives
    ''' that code, not anything derived from the handler's name.
    ''' </summary>
    Private Sub WynikDzialalnosciDETALToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WynikDzialalnosciDETALToolStripMenuItem.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci(Stan.id_okres_bilansowy, Stan.id_okres, "DETAL")
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' The handler name and the control named in Handles are spelled differently. Only the Handles
    ''' clause decides which menu item triggers it, so it must keep matching the designer field if
    ''' either is renamed.
    ''' </summary>
    Private Sub WynikDzialalnosciDZIERZAWAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WynikDzialalnosciDZIERZAWYToolStripMenuItem.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci(Stan.id_okres_bilansowy, Stan.id_okres, "DZIERZ")
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Attached to WynikDzialalnosciToolStripMenuItem, the item with no numeric suffix, through a
    ''' continued Handles clause. It passes "PROD".
    ''' </summary>
    Private Sub WynikDzialalnosciPRODUKCJAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles WynikDzialalnosciToolStripMenuItem.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci(Stan.id_okres_bilansowy, Stan.id_okres, "PROD")
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Attached to WynikDzialalnosciToolStripMenuItem1 and passes "HURT". When items are moved in
    ''' the designer, check which field each handler is bound to rather than trusting the handler
    ''' names.
    ''' </summary>
    Private Sub WynikDzialalnosciHURTToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WynikDzialalnosciToolStripMenuItem1.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci(Stan.id_okres_bilansowy, Stan.id_okres, "HURT")
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' This handler and the eleven that follow cross the same four codes with the three Warianty
    ''' values Wyniki, Zapasy and Obroty. Within each group, the unsuffixed item and the items
    ''' suffixed 1, 2 and 3 pass "DETAL", "DZIERZ", "PROD" and "HURT" in that order. For example,
    ''' ZapasyToolStripMenuItem2 opens the collective form with "PROD" and Warianty.Zapasy.
    ''' </summary>
    Private Sub WynikiZbiorczeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WynikiZbiorczeToolStripMenuItem.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "DETAL", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Wyniki)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Wyniki variant for the "DZIERZ" code.
    ''' </summary>
    Private Sub WynikiZbiorczeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WynikiZbiorczeToolStripMenuItem1.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "DZIERZ", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Wyniki)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Wyniki variant for the "PROD" code.
    ''' </summary>
    Private Sub WynikiZbiorczeToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WynikiZbiorczeToolStripMenuItem2.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "PROD", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Wyniki)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Wyniki variant for the "HURT" code, closing this group of four.
    ''' </summary>
    Private Sub WynikiZbiorczeToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WynikiZbiorczeToolStripMenuItem3.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "HURT", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Wyniki)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    ''' <summary>
    ''' The Zapasy group follows the same code order as the Wyniki group, starting with "DETAL".
    ''' </summary>
    Private Sub ZapasyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZapasyToolStripMenuItem.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "DETAL", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Zapasy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Zapasy variant for "DZIERZ".
    ''' </summary>
    Private Sub ZapasyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZapasyToolStripMenuItem1.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "DZIERZ", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Zapasy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Zapasy variant for "PROD".
    ''' </summary>
    Private Sub ZapasyToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZapasyToolStripMenuItem2.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "PROD", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Zapasy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Zapasy variant for "HURT".
    ''' </summary>
    Private Sub ZapasyToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZapasyToolStripMenuItem3.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "HURT", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Zapasy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' The Obroty group, again starting from "DETAL".
    ''' </summary>
    Private Sub ObrotyZbiorczoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrotyZbiorczoToolStripMenuItem.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "DETAL", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Obroty)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Obroty variant for "DZIERZ".
    ''' </summary>
    Private Sub ObrotyZbiorczoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrotyZbiorczoToolStripMenuItem1.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "DZIERZ", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Obroty)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Obroty variant for "PROD".
    ''' </summary>
    Private Sub ObrotyZbiorczoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrotyZbiorczoToolStripMenuItem2.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "PROD", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Obroty)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Obroty variant for "HURT", closing the twelve collective variants.
    ''' </summary>
    Private Sub ObrotyZbiorczoToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrotyZbiorczoToolStripMenuItem3.Click
        Dim frm As New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(Stan.id_okres_bilansowy, Stan.id_okres, "HURT", FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Obroty)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub


    ''' <summary>
    ''' Analytical transaction summary for the current period pair.
    ''' </summary>
    Private Sub ZestawienieAnalityczneTransakcjiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieAnalityczneTransakcjiToolStripMenuItem.Click
        Dim frm As New FormWydrukZestawienieAnalityczneTransakcji(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Passes Stale.TypDziennika.Dokumenty, which belongs to a different enumeration from the
    ''' Enums.enumTypDzienników value used by the sales-invoice summary.
    ''' </summary>
    Private Sub ZestawienieHistoriiObrotowNaKontachToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1.Click
        Dim frm As New FormWydrukZestawienieHistoriiObrotow(Stan.id_okres_bilansowy, Stan.id_okres, Stale.TypDziennika.Dokumenty)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' Bank report, built from the current period pair.
    ''' </summary>
    Private Sub RaportBankowyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaportBankowyToolStripMenuItem.Click
        Dim frm As New FormWydrukRaportBankowyZKonta(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' The attribute import form is scoped only to the balance period.
    ''' </summary>
    Private Sub ImportAtrybutowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportAtrybutowToolStripMenuItem.Click
        Dim frm As New FormDekretowanieAtrybutow(Stan.id_okres_bilansowy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    ''' <summary>
    ''' The attribute kinds form also takes only the balance-period id.
    ''' </summary>
    Private Sub RodzajeAtrybutowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RodzajeAtrybutowToolStripMenuItem.Click
        Dim frm As New FormKontaRodzajeAtrybutow(Stan.id_okres_bilansowy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    Private Sub RaportyLokalneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RaportyLokalneToolStripMenuItem.Click
        ' The wrapper is built from this window, a folder path formed from the executable's
        ' directory plus the raporty_lokalne subfolder, and the live connection object taken from
        ' Stan.oBazaDanych. The reports therefore use the same database session as the rest of the
        ' program.
        Dim oSigmaReports As New SigmaReportsWrapper(Me, My.Application.Info.DirectoryPath & "\raporty_lokalne", Stan.oBazaDanych.ConnectionObject())
        ' The wrapper exposes its own form. MDI settings are applied to that form before the
        ' wrapper's show is called, so it appears inside this window.
        Dim frm As Form = oSigmaReports.oForm
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        oSigmaReports.show()
        ' expandAll is called after show, once the form is displayed.
        oSigmaReports.expandAll()

    End Sub

    ''' <summary>
    ''' Lets the user pick a different period. This is the only handler in the file that changes
    ''' Stan.id_okres and Stan.id_okres_bilansowy.
    ''' </summary>
    Private Sub ZmienOkresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZmienOkresToolStripMenuItem.Click

        ' Allowed only with no MDI children open. Each child received its period ids at
        ' construction, so changing Stan under open children would leave them showing the old
        ' period.
        If Me.MdiChildren.Length = 0 Then

            ' The current ids are saved so they can be restored if the selection is abandoned or
            ' fails.
            Dim id_okres_temp As Integer = Stan.id_okres
            Dim id_okres_bilansowy_temp As Integer = Stan.id_okres_bilansowy

            Try
                ' Both ids are zeroed before the selection dialog opens, so Stan holds no period
                ' selection while the dialog runs.
                Stan.id_okres = 0
                Stan.id_okres_bilansowy = 0

                Dim frm As New FormOkresWybor
                ' Any result other than OK, such as Cancel or closing the window, restores the
                ' saved pair. On OK, Stan keeps whatever values it holds after the dialog, so if
                ' nothing assigned them both stay 0. Example: with 5 and 12 selected, both become
                ' 0; if the user cancels, they return to 5 and 12.
                If (frm.ShowDialog) <> Windows.Forms.DialogResult.OK Then
                    Stan.id_okres = id_okres_temp
                    Stan.id_okres_bilansowy = id_okres_bilansowy_temp
                End If
                frm.Dispose()
            Catch ex As Exception
                Stan.id_okres = id_okres_temp
                Stan.id_okres_bilansowy = id_okres_bilansowy_temp
            End Try
        Else
            ' Otherwise the user is asked to close all open forms first, and Stan is left
            ' untouched.
            Funkcje.MessageBox_Komunikat("Proszę zamknąć wszystkie otwarte formularze!")
        End If

    End Sub

    Private Sub WwwedeklaracjegovplToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WwwedeklaracjegovplToolStripMenuItem.Click
        ' Process.Start hands the address to the system's default handler. No period data is
        ' involved.
        Process.Start("http://www.e-deklaracje.gov.pl/")
    End Sub

    Private Sub DeklaracjeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeklaracjeToolStripMenuItem.Click
        ' The declarations form receives the current period pair like the printed reports.
        Dim frm As New FormEDeklaracje(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    Private Sub Wersja2013ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Wersja2013ToolStripMenuItem.Click
        ' This handler and the one for Wersja20132 open two separate report form classes that
        ' receive the same period arguments.
        Dim frm As New FormWydrukSprawozdanieVat7_2013(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    Private Sub ZestawienieZłychDługówToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZestawienieZłychDługówToolStripMenuItem.Click
        ' Bad-debt summary for the current period pair.
        Dim frm As New FormWydrukZestawienieZlychDlugow(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    Private Sub Wersja20132ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Wersja20132ToolStripMenuItem.Click
        ' Second report variant; apart from the form class, it is constructed exactly like the
        ' first.
        Dim frm As New FormWydrukSprawozdanieVat7_2013_2(Stan.id_okres_bilansowy, Stan.id_okres)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    Private Sub WyeksportowanePrzelewyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WyeksportowanePrzelewyToolStripMenuItem.Click
        ' The list of exported transfers depends only on the balance period.
        Dim frm As New FormRozrachunkiPrzelewy(Stan.id_okres_bilansowy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub

    Private Sub DefinicjeObliczeńToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DefinicjeObliczeńToolStripMenuItem.Click
        ' Calculation definitions are scoped to the balance period.
        Dim frm As New FormDefinicjeObliczen(Stan.id_okres_bilansowy)
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()

    End Sub

    Private Sub ZnacznikiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZnacznikiToolStripMenuItem.Click
        ' FormZnaczniki is built with no arguments. It is the only non-modal child here that reads
        ' nothing from Stan.
        Dim frm As New FormZnaczniki
        frm.MdiParent = Me
        m_ChildFormNumber += 1
        frm.WindowState = FormWindowState.Normal
        frm.Show()
    End Sub
End Class
