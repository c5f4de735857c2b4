''' <summary>
''' Other names for the values of Stale's enums.
''' </summary>
Public Module Enums
    Public Enum enumTypDzienników
        Sprzedaż = Stale.TypRejestru.Dokumenty_sprzedazy
    End Enum
    Public Enum enumTypTransakcji
        Pozycje = Stale.TypMiejsca.Kasowe
    End Enum
End Module
