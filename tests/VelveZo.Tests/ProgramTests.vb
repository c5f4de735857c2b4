Imports Microsoft.Reporting.WinForms

''' <summary>
''' What every job rests on: the generated TableAdapters through the SQL Server stand-in, and the
''' report forms through the report viewer.
''' </summary>
Public Class ProgramTests

    Public Sub New()
        ' Runs before each test; the tests below depend on Stan.id_okres_bilansowy and
        ' Stan.id_okres being set.
        Srodowisko.UruchomZRokiem()
    End Sub

    <Fact>
    Public Sub AdapterOdswiezaIdentyfikatorIWykrywaCudzaZmiane()
        Dim ds As New DataSetKonta
        Dim adapter As New DataSetKontaTableAdapters.konta_syntetyczneTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim wiersz = ds.konta_syntetyczne.Addkonta_syntetyczneRow(Stan.id_okres_bilansowy, "9T1", "Konto testowe", True, False, False, False)
        ' The insert fills the database identity back into the row, and the SELECT below looks the
        ' row up by that id.
        adapter.Update(wiersz)
        Assert.Equal("Konto testowe", Wartosc("SELECT nazwa_konta_syntetycznego FROM konta_syntetyczne WHERE id_konto_syntetyczne = @p0", wiersz.id_konto_syntetyczne))

        ' A change written past the adapter leaves the row's original values stale, so the
        ' adapter's update matches no row and throws DBConcurrencyException.
        Wartosc("UPDATE konta_syntetyczne SET nazwa_konta_syntetycznego = 'Zmiana obok' WHERE id_konto_syntetyczne = @p0", wiersz.id_konto_syntetyczne)
        wiersz.nazwa_konta_syntetycznego = "Moja zmiana"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(wiersz))
    End Sub

    <Fact>
    Public Sub WydrukPokazujeWierszeIOdrzucaNieznanyParametr()
        Dim konta As New DataSetKontaWykaz
        Dim adapter As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        adapter.Update(konta.konta.AddkontaRow(Stan.id_okres_bilansowy, "9T2-01", "", "Kontrahent wydruku", "00-001", "Warszawa", "Prosta 1", "", "", Nothing, Nothing, Nothing, "9T2"))

        NaFormularzu(New FormWydrukZestawieniePlanuKont(Stan.id_okres_bilansowy, Stan.id_okres),
            Sub(f)
                f.myButtonPrzygotuj.PerformClick()
                ' The viewer's first child is read as a grid, and every cell's formatted text is
                ' flattened into one list to search.
                Dim siatka = CType(f.ReportViewer1.Controls(0), DataGridView)
                Dim teksty = siatka.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) CStr(c.FormattedValue)).ToList()
                Assert.Contains("9T2-01", teksty)
                Assert.Contains("Kontrahent wydruku", teksty)
                ' Setting a parameter the report does not declare throws ArgumentException.
                Assert.Throws(Of ArgumentException)(Sub() f.ReportViewer1.LocalReport.SetParameters(New ReportParameter("nieznany", "1")))
            End Sub)
        ' The ledger prints start in PLN (-1), which their Load sets.
        NaFormularzu(New FormWydrukZestawienieSald(Stan.id_okres_bilansowy, Stan.id_okres), Sub(f) Assert.Equal(-1, CInt(f.MyComboBoxWaluta.SelectedValue)))
    End Sub

    <Fact>
    Public Sub NawigatorZZablokowanymPrzesuwaniemNieWlaczaPrzyciskowPrzesuwania()
        Dim zrodlo As New BindingSource With {.DataSource = New List(Of String) From {"a", "b", "c"}}
        Dim nawigator As New myBindingNavigator
        nawigator.BindingNavigator.BindingSource = zrodlo
        ' With moving blocked, all four move buttons stay disabled even at the middle position 1
        ' of 3, and clicking Next leaves the position at 1.
        nawigator.OdblokowaneMOVE = False
        zrodlo.Position = 1
        Dim przyciski = {nawigator.BindingNavigatorMoveFirstItem, nawigator.BindingNavigatorMovePreviousItem, nawigator.BindingNavigatorMoveNextItem, nawigator.BindingNavigatorMoveLastItem}
        Assert.All(przyciski, Sub(p) Assert.False(p.Enabled))
        nawigator.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal(1, zrodlo.Position)
        ' Unblocked again, the buttons follow the position as before.
        nawigator.OdblokowaneMOVE = True
        ' At position 1 of 3 every move button is enabled again; moving to position 0 disables
        ' First.
        Assert.All(przyciski, Sub(p) Assert.True(p.Enabled))
        zrodlo.Position = 0
        Assert.False(nawigator.BindingNavigatorMoveFirstItem.Enabled)
    End Sub
End Class
