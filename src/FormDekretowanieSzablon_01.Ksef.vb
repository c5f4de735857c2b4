' Fills the invoice form in one of two ways: from per-rate VAT totals taken from the control
' sheet, or from an invoice fetched through the late-bound ksef.ksef COM object. For a fetch, the
' click handler starts the object with the "KSeF Baza" setting. ImportKsef then picks and loads an
' invoice, converts its XML through the database and marks it with the selected journal. SaveKsef
' parses the converted XML into the form's controls, rebuilds the shared vat table and fills the
' control form's arkusz_kontrolny rows. Both paths clear DataSetDekretowanie.vat before refilling
' it and end by calling Wyswietl_sumy.
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml.XPath


Imports SigmaReports
Partial Public Class FormDekretowanieSzablon_01

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settings holder based on Ustawienia.Ustawienie, whose dates start at today and whose ids
    ''' start at zero.
    ''' </summary>
    Public Class Ustawienie_formularza : Inherits Ustawienia.Ustawienie
        Public data1 As Date = Today
        Public data2 As Date = Today
        Public data3 As Date = Today
        Public data4 As Date = Today
        Public termin As Date = Today
        Public id_miejsce As Integer = 0
        Public id_operacja As Integer = 0
    End Class

    ''' <summary>
    ''' Replaces the whole vat table with one row per dictionary entry, keyed by rate id, always
    ''' under id_faktura 1, then refreshes the totals.
    ''' </summary>
    Public Sub ZapiszArkuszKontrolny(ByVal SumyWgStawek As FormDekretowanieSzablon_01_kontrola.SumyWgStawekVat)

        DataSetDekretowanie.vat.Clear()

        Dim vatRow As DataSetDekretowanie.vatRow

        For Each VatKeyPair As KeyValuePair(Of Integer, FormDekretowanieSzablon_01_kontrola.SumaStawkiVat) In SumyWgStawek

            vatRow = DataSetDekretowanie.vat.NewRow
            vatRow.id_faktura = 1
            vatRow.id_stawka_vat = VatKeyPair.Key
            vatRow.netto = VatKeyPair.Value.netto
            vatRow.vat = VatKeyPair.Value.vat
            vatRow.brutto = VatKeyPair.Value.brutto
            vatRow.detaliczna = VatKeyPair.Value.detaliczna
            DataSetDekretowanie.vat.AddvatRow(vatRow)
            ' Marks the new row Unchanged, so the table holds no pending additions afterwards.
            vatRow.AcceptChanges()

        Next

        Wyswietl_sumy()

        MyDataGridViewVat.Focus()

    End Sub
    Private Sub PobierzZKSeF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PobierzZKSeF.Click

        Dim oKsef = CreateObject("ksef.ksef")
        Dim baza As String = Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("KSeF Baza")
        ' Passed into an Integer parameter of ImportKsef, so the setting must hold a whole number.
        Dim ksefDni As String = Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("KSeF Dni")
        Dim nip = MyMaskedTextBoxNip.Text
        ' Removes every non-digit, so "123-456-78-90" becomes "1234567890".
        Dim nieCyfry = New Regex("[^\d]+")
        nip = nieCyfry.Replace(nip, "")

        oKsef.oleInit(baza)

        ' The Catch rethrows unchanged, while Finally ends the COM session and releases the object
        ' even when import or save fails.
        Try
            Dim nrKsef As String = Nothing
            Dim ksefFile As String = ImportKsef(nip, oKsef, ksefDni, nrKsef)
            SaveKsef(ksefFile, nrKsef)
        Catch ex As Exception
            Throw
        Finally
            oKsef.byebye()
            ReleaseObject(oKsef)
            oKsef = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Nothing means no invoice was loaded, and the form is left untouched.
    ''' </summary>
    Private Sub SaveKsef(ksefFile As String, nrKsef As String)
        If ksefFile Is Nothing Then
            Return
        End If

        ' Groups rates by their Opis text, which is matched against each StawkaVat value in the
        ' XML.
        Dim stawkiVat = Stan.oBazaDanych.GetStawkiVat().ToLookup(Of String)(Function(f) f.Opis)
        Me.DataSetDekretowanie.vat.Clear()

        Using data = New StringReader(ksefFile)
            Dim doc = XDocument.Load(data)

            Dim nrDok = doc.Root.Descendants("NumerDokumentu").FirstOrDefault?.Value
            MyStringBoxNumer_faktury.Text = nrDok

            Dim dataDok = doc.Root.Descendants("DataDokumentu").FirstOrDefault?.Value
            ' Date.Parse uses the current culture and throws if the element is missing, because
            ' the value is then Nothing.
            DataDokumentuPicker.Value = Date.Parse(dataDok)

            Dim dataDostawy = doc.Root.Descendants("DataZakupu").FirstOrDefault?.Value
            DataDostWykPicker.Value = Date.Parse(dataDostawy)

            ' The receipt date is taken from the document date.
            DataWplywuTb.Value = Date.Parse(dataDok)

            Dim dataWystawienia = doc.Root.Descendants("DataDokumentuDostawy").FirstOrDefault?.Value
            DataWystawieniaDokZakupowegoTb.Value = Date.Parse(dataWystawienia)

            Dim wartoscDok = doc.Root.Descendants("DoZaplaty").FirstOrDefault?.Value
            ' Math.Round defaults to banker's rounding, so 1.005 becomes 1.00 and 1.015 becomes
            ' 1.02.
            WartoscDokTb.Text = Math.Round(Decimal.Parse(wartoscDok), 2).ToString()

            Dim dataTerminu = doc.Root.Descendants("TerminPlatnosci").FirstOrDefault?.Value
            If Not dataTerminu Is Nothing Then
                MyDataTimePickerTermin.Value = Date.Parse(dataTerminu)
            Else
                ' With no payment term, the delivery document date string is converted to Date and
                ' used instead.
                MyDataTimePickerTermin.Value = dataWystawienia
            End If

            Dim platnosc = doc.Root.Descendants("Platnosc").FirstOrDefault?.Value
            MyComboBoxSposob_platnosci.SelectedItem = platnosc
            ' A payment text not among the combo items leaves the selection empty, so "Przelew" is
            ' chosen.
            If MyComboBoxSposob_platnosci.SelectedItem = Nothing Then
                MyComboBoxSposob_platnosci.SelectedItem = "Przelew"
            End If

            Dim podsumowania = doc.Root.Descendants("PodsumowaniaPDTO")
            LoadPodsumowania(stawkiVat, podsumowania)

            Dim transakcje = doc.Root.Descendants("TransakcjePDTO")
            LoadTransakcje(stawkiVat, transakcje)

            NumerKsefTb.Text = nrKsef
        End Using

        Wyswietl_sumy()

        MyDataGridViewVat.Focus()
    End Sub

    ''' <summary>
    ''' Adds one vat row per summary whose rate is known, with brutto as net plus VAT (100 + 23 =
    ''' 123). It returns the last row added, or Nothing if none was added.
    ''' </summary>
    Private Function LoadPodsumowania(stawkiVat As ILookup(Of String, StawkaVat), podsumowania As IEnumerable(Of XElement)) As DataSetDekretowanie.vatRow
        Dim rowVat As DataSetDekretowanie.vatRow = Nothing
        For Each podsumowanie In podsumowania
            Dim symbolStawki = podsumowanie.Element("StawkaVat").Value
            Dim wartosc = Decimal.Parse(podsumowanie.Element("Wartosc").Value)
            Dim vat = Decimal.Parse(podsumowanie.Element("Vat").Value)

            ' A rate symbol with no matching Opis is reported and skipped.
            If Not stawkiVat.Contains(symbolStawki) Then
                MessageBox.Show("Brak stawki vat '" & symbolStawki & "'", "Błąd", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Continue For
            End If

            rowVat = Me.DataSetDekretowanie.vat.NewRow
            rowVat.id_faktura = 1
            ' If several rates share an Opis, the first one's Id is used.
            rowVat.id_stawka_vat = stawkiVat(symbolStawki).First()?.Id
            rowVat.netto = wartosc
            rowVat.vat = vat
            rowVat.brutto = wartosc + vat
            rowVat.detaliczna = 0
            Me.DataSetDekretowanie.vat.AddvatRow(rowVat)
            rowVat.AcceptChanges()
        Next

        Return rowVat
    End Function

    ''' <summary>
    ''' Shows the control form, clears its sheet and adds one row per known-rate transaction, with
    ''' purchase price as value divided by quantity (50 / 4 = 12.5). The remaining amounts start at
    ''' zero until Oblicz recalculates each grid row.
    ''' </summary>
    Private Sub LoadTransakcje(stawkiVat As ILookup(Of String, StawkaVat), transakcje As IEnumerable(Of XElement))
        oForm_kontrola.Show()
        oForm_kontrola.DataSetDekretowanie.arkusz_kontrolny.Clear()

        For Each transakcja In transakcje
            Dim row As DataSetDekretowanie.arkusz_kontrolnyRow = oForm_kontrola.DataSetDekretowanie.arkusz_kontrolny.NewRow()
            Dim symbolStawki = transakcja.Element("StawkaVat").Value
            If Not stawkiVat.Contains(symbolStawki) Then
                MessageBox.Show("Brak stawki vat '" & symbolStawki & "'", "Błąd", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Continue For
            End If
            Dim ilosc = Decimal.Parse(transakcja.Element("Ilosc").Value)
            Dim wartoscTransakcyjna = Decimal.Parse(transakcja.Element("WartoscTransakcyjna").Value)
            Dim cenaZakupu = IIf(ilosc = 0, 0, wartoscTransakcyjna / ilosc)

            row.id_stawka_vat = stawkiVat(symbolStawki).First()?.Id
            row.ilosc = ilosc
            row.cena_zakupu = cenaZakupu
            row.cena_detaliczna = 0
            row.netto = 0
            row.vat = 0
            row.brutto = 0
            row.detaliczna = 0
            row.vat_detaliczny = 0
            row.marza = 0
            row.procent = 0
            row.ilosc_w_opakowaniu = 1

            oForm_kontrola.DataSetDekretowanie.arkusz_kontrolny.Addarkusz_kontrolnyRow(row)
            row.AcceptChanges()
        Next

        ' Runs over the grid rows rather than the table, so the recalculation goes through the
        ' control form's own row logic.
        For Each wiersz As DataGridViewRow In oForm_kontrola.GridMyDataGridView.Rows
            oForm_kontrola.Oblicz(wiersz)
        Next
    End Sub

    ''' <summary>
    ''' Returns the converted XML and sets nrKsefStr only when odbierzLista yields a string and
    ''' odbierzWczytaj answers "1". Otherwise it returns Nothing and nrKsefStr stays as passed.
    ''' </summary>
    Private Function ImportKsef(nip As String, oKsef As Object, ksefDni As Integer, ByRef nrKsefStr As String) As String
        Dim ref = oKsef.odbierzLista(nip, ksefDni, Nothing)
        Dim nrKsef = TryCast(ref, String)

        If Not nrKsef Is Nothing Then
            ref = oKsef.odbierzWczytaj(nrKsef)

            If ref = "1" Then
                nrKsefStr = nrKsef

                Dim ksefFile As String = oKsef.OFAKTURA.oXmlFaktura.GetXml()
                Dim ksefXml As String = Stan.oBazaDanych.KSeF_konwertuj_fakture(ksefFile, nrKsef)

                ' The selected journal item must be a DataRowView over an fk_wspolne_dziennikiRow;
                ' its trimmed name is passed to odbierzOznaczMiejsce.
                Dim dziennik As String = CType(DirectCast(MyComboBoxDziennik.SelectedItem, DataRowView).Row, DataSetWspolne.fk_wspolne_dziennikiRow).dziennik.Trim()
                oKsef.odbierzOznaczMiejsce(nrKsef, dziennik)

                Return ksefXml
            End If
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' Decrements the COM reference count and swallows any exception from that call. GC.Collect
    ''' runs in both cases.
    ''' </summary>
    Private Sub ReleaseObject(ByVal obj As Object)
        Try

            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Zablokowane takes the value 2, following Odblokowane = 1.
    ''' </summary>
    Private Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane
    End Enum

End Class
