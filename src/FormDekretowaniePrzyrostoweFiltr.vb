''' <summary>
''' Dialog for choosing a date range limited to the given minimum and maximum, preloaded with the
''' parent form's current filtr_od and filtr_do when they fall inside those limits. OK writes both
''' picked dates back to the parent. Cancel instead overwrites both parent fields with the same
''' fixed date.
''' </summary>
Public Class FormDekretowaniePrzyrostoweFiltr

    Dim oParentForm As FormDekretowaniePrzyrostowe

    Public Sub New(ByVal par_Parent As FormDekretowaniePrzyrostowe, ByVal min_filtr As Date, ByVal max_filtr As Date)
        InitializeComponent()

        Me.oParentForm = par_Parent
        Me.MyDataTimePickerOd.Value = min_filtr
        Me.MyDataTimePickerOd.MinDate = min_filtr
        Me.MyDataTimePickerOd.MaxDate = max_filtr
        ' The parent's start date is used only when it lies within the limits, because an
        ' out-of-range Value would be rejected by the picker. Otherwise the picker keeps
        ' min_filtr.
        If oParentForm.filtr_od >= min_filtr And oParentForm.filtr_od <= max_filtr Then
            Me.MyDataTimePickerOd.Value = oParentForm.filtr_od
        End If

        Me.MyDataTimePickerDo.Value = max_filtr
        Me.MyDataTimePickerDo.MinDate = min_filtr
        Me.MyDataTimePickerDo.MaxDate = max_filtr
        ' Same check for the end picker, which otherwise defaults to max_filtr.
        If oParentForm.filtr_do >= min_filtr And oParentForm.filtr_do <= max_filtr Then
            Me.MyDataTimePickerDo.Value = oParentForm.filtr_do
        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.oParentForm.filtr_od = Me.MyDataTimePickerOd.Value
        Me.oParentForm.filtr_do = Me.MyDataTimePickerDo.Value
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Both fields get the same fixed date, not their previous values.
        Me.oParentForm.filtr_od = New Date(1900, 1, 1)
        Me.oParentForm.filtr_do = New Date(1900, 1, 1)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
