' Declares the designer half of a Windows Forms form: WithEvents fields for grid columns, input
' boxes, date pickers, binding sources and two table adapters, plus the Dispose override. Friend
' access lets the form's other partial code reach these fields, and WithEvents lets it handle
' their events through Handles clauses.
Imports System.Data.SqlClient
Imports SigmaReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormDekretowanieSzablon_01
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Fk_wspolne_kontaTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter
    Friend WithEvents wn_column As DataGridViewTextBoxColumn
    Friend WithEvents ma_column As DataGridViewTextBoxColumn
    Friend WithEvents kierunek_column As DataGridViewTextBoxColumn
    Friend WithEvents kwota_column As DataGridViewTextBoxColumn
    Friend WithEvents warunek_column As DataGridViewTextBoxColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents MyComboBoxSposob_platnosci As myComboBox
    Friend WithEvents MyStringBoxKonto_pracownika As myStringBox
    Friend WithEvents LabelKonto_pracownika As Label
    Friend WithEvents MyComboBoxOkresRejestru As myComboBox
    Friend WithEvents FkwspolneokresyBindingSourceRejestry As BindingSource
    ''' <summary>
    ''' Uses the project's own combo column type, unlike the neighbouring plain text columns.
    ''' </summary>
    Friend WithEvents id_stawka_vat_column As myDataGridViewComboBoxColumn
    Friend WithEvents netto_column As DataGridViewTextBoxColumn
    Friend WithEvents vat_column As DataGridViewTextBoxColumn
    Friend WithEvents brutto_column As DataGridViewTextBoxColumn
    Friend WithEvents detaliczna_column As DataGridViewTextBoxColumn
    Friend WithEvents id_vat_column As DataGridViewTextBoxColumn
    Friend WithEvents id_faktura_column As DataGridViewTextBoxColumn
    Friend WithEvents MyMaskedTextBoxNip As myMaskedTextBox
    Friend WithEvents FkwspolnekontroladuplikatowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_kontrola_duplikatowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_kontrola_duplikatowTableAdapter
    Friend WithEvents DataWystawieniaDokZakupowegoTb As myDataTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents MyMaskedTextBoxKonto As myMaskedTextBox
    Friend WithEvents PobierzZKSeF As myButton
    Friend WithEvents NumerKsefTb As myStringBox
    Friend WithEvents KsefLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents WartoscDokTb As myDecimalBox
    Friend WithEvents Label4 As Label
    Friend WithEvents DokumentTB As myStringBox
    Friend WithEvents MyDataKsiegPicker As myDataTimePicker

    ' deklaracje zmiennych id do właściwości typu index lub id_row
    Private oFormKontaWykaz As FormKontaWykaz
    ''' <summary>
    ''' Keeps a reference to another form between calls, but Dispose below does not release it.
    ''' </summary>
    Private oForm_kontrola As FormDekretowanieSzablon_01_kontrola

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components may be Nothing when no non-control components were added. disposing is
            ' False on the finalizer path, where managed objects must be left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still frees its handle and child controls even
            ' if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
