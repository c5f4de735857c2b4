''' <summary>
''' Keeps program-wide integer state that any code in the project can read and change: a current and
''' maximum counter pair and several highest-identifier values, all starting at zero.
''' </summary>
Module Module1

    Public Lp As Integer = 0
    Public LpMax As Integer = 0

    Public MaxWydzialID As Integer = 0
    Public MaxPozycjaID As Integer = 0
    Public MaxPlanKontID As Integer = 0
    Public MaxPoziomKontaPlanKontID As Integer = 0
    Public MaxRodzajSubkontaPlanKontID As Integer = 0
    Public MaxPlanKontRozrachunkiSubkontaID As Integer = 0
    Public MaxPlanKontOpRodzajID As Integer = 0
    Public MaxTytulID As Integer = 0
    Public MaxLimitWydatkowID As Integer = 0

End Module
