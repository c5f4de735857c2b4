<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormDokumentyEdycja
    Inherits System.Windows.Forms.Form

    'Formularz przesłania metodę dispose, aby wyczyścić listę składników.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wymagane przez Projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Data_dokumentuDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Termin_platnosciDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Numer_dokumentuMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents Id_dziennikComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataSetDokumentyEdycja As VelveZo.DataSetDokumentyEdycja
    Friend WithEvents DekretyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DekretyTableAdapter As VelveZo.DataSetDokumentyEdycjaTableAdapters.dekretyTableAdapter
    Friend WithEvents DekretyMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents DokumentyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DokumentyTableAdapter As VelveZo.DataSetDokumentyEdycjaTableAdapters.dokumentyTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SumyGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SaldoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ObrotyMaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ObrotyWnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DekretyMyBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DokumentMyStringBox As VelveZo.myStringBox
    Friend WithEvents Id_sposob_zaplatyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolnesposobyzaplatyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_sposoby_zaplatyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_sposoby_zaplatyTableAdapter
    Friend WithEvents FkwspolnedziennikiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_dziennikiTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter
    Friend WithEvents FkwspolnewalutyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_walutyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter
    Friend WithEvents FkwspolnekontroladuplikatowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_kontrola_duplikatowTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontrola_duplikatowTableAdapter
    Friend WithEvents NazwaKontaToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents NazwaKontaTimer As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn_numer_pozycji As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_konto_wn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_konto_ma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_kwota As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kierunek As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_tresc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_uwagi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_kwota_waluty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn_id_waluta As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_kurs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_id_dokument As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_id_dekret As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_id_dekret_wn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_id_dekret_ma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NrKsefTb As myStringBox
    Friend WithEvents DataKsiegowaniaTb As System.Windows.Forms.DateTimePicker
    Friend WithEvents dataDostTb As System.Windows.Forms.DateTimePicker
    Friend WithEvents RodzajDokumentuCombo As System.Windows.Forms.ComboBox
    Friend WithEvents IdfdekretyiddokumentBindingSource As BindingSource
    Friend WithEvents RodzajeDokumentowBindingSource As BindingSource
    Friend WithEvents Rodzaje_DokumentowTableAdapter As DataSetDokumentyEdycjaTableAdapters.Rodzaje_DokumentowTableAdapter
    Friend WithEvents WartoscDokumentuTb As myDecimalBox

    Private uprawnienia As Funkcje.Uprawnienia
    Private oTryb As Tryb
    Private oFormKontaWykaz As FormKontaWykaz
    Private pom_kolor As Color
    Public Event ZmienionoNaglowek As ZmienionoNaglowekEventHandler
    Private _KsefDoc As XDocument
    Private cell As DataGridViewCell
End Class
