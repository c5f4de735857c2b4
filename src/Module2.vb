' Keeps program-wide shared state: counters, highest-identifier values, a date range, two side
' flags and references to form controls. The imports bring the dataset types into scope without
' qualification.
Imports VelveZo.Sg_FK.SgFK_DS
Imports VelveZo.Sg_FKD.SgFK_D_DS
Imports VelveZo.SgD_FK_ZNACZNIKI.Sg_FK_D_ZNACZNIKI_DS

Module Module2

    ''' <summary>
    ''' Module1 declares these same names, so code that sees both modules must qualify them as
    ''' Module1.Lp or Module2.Lp.
    ''' </summary>
    Public Lp As Integer = 0
    Public LpMax As Integer = 0

    Public MaxDekretowanieBazyID As Integer = 0

    Public MaxFunduszeID As Integer = 0
    Public MaxUprawnieniaGrupyUprawnienID As Integer = 0
    Public MaxUprawnieniaUzytkownicyID As Integer = 0
    Public MaxRodzajZdarzeniaEwidencyjnegoID As Integer = 0
    Public MaxRodzajeOperacjiEwidencyjnychID As Integer = 0
    Public MaxLimityWydatkowID As Integer = 0

    ''' <summary>
    ''' Until assigned, both dates hold Date.MinValue.
    ''' </summary>
    Public DataMin As Date
    Public DataMax As Date

    ''' <summary>
    ''' With no initializer, these fields start at zero, just like the explicit zeros above.
    ''' </summary>
    Public _FirmaIDMax As Integer
    Public _WydzialIDMax As Integer
    Public _PozycjaIDMax As Integer
    Public _SubkontoRodzajeOperacjiIDMax As Integer
    Public _PlanKontRozrachunkiSubkontaIDMax As Integer
    Public _PlanKontOpRodzajIDMax As Integer

    Public FK_BilansIDMax As Integer
    Public FK_DziennikIDMax As Integer

    Public DziennikStronaWn As Boolean
    Public DziennikStronaMa As Boolean


    ''' <summary>
    ''' These stay Nothing until code assigns existing controls, so reading a property before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Public PlanKontIDTextBoxBilans As TextBox
    Public PlanKontIDMinusFunduszeKontaIDDecimalsTextBoxBilans As TextBox
    Public TytulDekretuTextBoxBilans As TextBox
    Public PozycjaIDMinusTytulIDDecimalsComboBoxBilans As ComboBox
    Public SubkontoRodzajeOperacjiComboBoxBilans As ComboBox
    Public WartoscTextBoxBilans As TextBox
    Public WWaluciePlusTextBoxBilans As TextBox
    Public WalutaIDTextBoxBilans As TextBox

    Public FK_D_ZnacznikiID As Integer
    Public FK_D_ZnacznikiIDMax As Integer

End Module
