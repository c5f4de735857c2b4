Partial Class FormVelveZo
    Inherits System.Windows.Forms.Form

    Friend WithEvents PotwierdzeniaSaldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieDziennikówToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZestawienieSaldIObrotówToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawieniePlanuKontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieBilansuOtwarciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieSaldIObrotówodwrotneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaportyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransakcjeRozliczoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SzablonyKsiegowanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RejestryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WykazRejestrowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WykazRejestryZakupuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WykazRejestrySprzedażyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RejestryVATZakupuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RejestryVATSprzedażyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZestawienieRejestrowVATZakupuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieRejestrowVATSprzedazyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieDekretowZDziennikowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WyszukiwaniePozycjiKsiegowychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RachunekZyskowIStratKalkulacyjnyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerwerRaportowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RachunekZyskowIStratPorownawczyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BilansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WezwaniaDoZaplatyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Narzedzia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupBazyDanychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieSumRejestrowVATZakupuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SzablonyZakupuISprzdazyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoleceniaKsiegowaniaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
End Class
