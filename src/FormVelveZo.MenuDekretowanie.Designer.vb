Partial Class FormVelveZo
    Inherits System.Windows.Forms.Form

    Friend WithEvents MiejscaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperacjeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WzorceKsiegowanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlgorytmyDekretowaniaPlacToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BazyDanychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoleceniaKsiegowaniaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WzorceKsiegowanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RaportKasowyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FakturyDoZaplatyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaneFirmyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfiguracjaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeklaracjaVAT7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeklaracjaPIT5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeklaracjaPIT5LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieSaldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OprocentowanieOdsetekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotyOdsetkoweToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZestawienieFakturZakupuWgDziennikówToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieTransakcjiRozliczonychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WczytajBilansOtwarciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RachunkiBankoweToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SprawozdaniaPomocniczeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sprawozdanie1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sprawozdanie2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
