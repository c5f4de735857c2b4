''' <summary>
''' Enumerations with explicit integer values, so that modes, element kinds and register, journal
''' and place types can be stored and compared as plain numbers.
''' </summary>
Module Stale
    Public Enum TrybAkcji
        Escape = 0
        Enter = 1
        Insert = 2
        Delete = 3
    End Enum
    Public Enum TypElementu
        Kwota = 1
        Tresc = 2
        Uwagi = 3
        Warunek = 4
    End Enum
    ''' <summary>
    '''  Typ rejestru:
    ''' </summary>
    Public Enum TypRejestru
        Dokumenty_zakupu = 1
        Dokumenty_sprzedazy = 2
    End Enum
    Public Enum TypDziennika
        Dokumenty = 1
        KorektyBO = 2
    End Enum
    Public Enum TypMiejsca
        ''' <summary>
        ''' The members separated by colons still receive the values 1 to 6 in order.
        ''' </summary>
        Faktury = 1 : Place = 2 : DosAd = 3 : GmFak = 4 : Kasowe = 5 : Srt = 6
    End Enum
End Module
