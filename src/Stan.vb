''' <summary>
''' Module-level application state: the main form, version numbers and their dotted text forms, the
''' selected period, and shared configuration objects.
''' </summary>
Module Stan
    Public oMdiForm As FormVelveZo
    Public ReadOnly Property nWersjaProgramu() As Integer
        Get
            ' Packs the version as Major*10000+Minor*100+Build, so 1.2.3 gives 10203; Minor and
            ' Build must stay below 100 so the parts don't overlap.
            Return My.Application.Info.Version.Major * 10000 + _
                   My.Application.Info.Version.Minor * 100 + _
                   My.Application.Info.Version.Build
        End Get
    End Property
    Public ReadOnly Property sWersjaProgramu() As String
        Get
            Dim sp As String = Trim(Str(nWersjaProgramu))
            ' Trim removes the leading space that Str adds; the digits are then split 4, 2 and 2,
            ' so 12340567 becomes "1234.05.67".
            Return String.Format("{0}.{1}.{2}", Mid(sp, 1, 4), Mid(sp, 5, 2), Mid(sp, 7, 2))
        End Get
    End Property
    Public nCommandTimeout As Integer = 360
    Public nWymaganaWersjaBazyDanych As Integer = 20130927
    Public ReadOnly Property sWymaganaWersjaBazyDanych() As String
        Get
            Dim pom As String = LTrim(Str(nWymaganaWersjaBazyDanych))
            Return String.Format("{0}.{1}.{2}", Mid(pom, 1, 4), Mid(pom, 5, 2), Mid(pom, 7, 2))
        End Get
    End Property
    Public nWymaganaWersjaProcedurBazyDanych As Integer = 20130927
    Public ReadOnly Property sWymaganaWersjaProcedurBazyDanych() As String
        Get
            Dim pom As String = LTrim(Str(nWymaganaWersjaProcedurBazyDanych))
            Return String.Format("{0}.{1}.{2}", Mid(pom, 1, 4), Mid(pom, 5, 2), Mid(pom, 7, 2))
        End Get
    End Property

    'Od jednego konta może być obsługiwanych więcej niż jedna firma:
    Public id_okres_bilansowy As Integer = 0
    Public nazwa_okresu_bilansowego As String = ""
    Public id_okres As Integer = 0
    Public nazwa_okresu As String = ""
    Public oBazaDanych As New BazaDanych
    Public oKonfiguracja As New Konfiguracja
    ''' <summary>
    ''' Starts as Nothing and must be assigned before use.
    ''' </summary>
    Public oKolekcjaKonfiguracji As Collection = Nothing
    Public oUstawienia As New Ustawienia

    Public oDomyslnyNaglowekRejestru As FormRejestryVatFakturyEdycja.NaglowekEventArgs
End Module
