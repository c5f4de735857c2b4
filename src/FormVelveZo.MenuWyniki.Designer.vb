Partial Class FormVelveZo
    Inherits System.Windows.Forms.Form

    Friend WithEvents KontaKsiegoweSyntetyczneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SzablonyDokumentowKasowychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoleceniaKsiegowaniaToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KasyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperacjeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WzorceKsiegowanToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UprawnieniaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrupyUprawnienToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UzytkownicyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikDzialalnosciDETALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikiDzierzawToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikDzialalnosciDZIERZAWYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WynikiProdukcjiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikDzialalnosciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZestawienieAnalityczneTransakcjiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaportBankowyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtrybutyKontKsiegowychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportAtrybutowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RodzajeAtrybutowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikiHurtuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikDzialalnosciToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PotwierdzeniaSaldZerowychToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikiZbiorczeToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikiZbiorczeToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikiZbiorczeToolStripMenuItem2 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikiZbiorczeToolStripMenuItem3 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZapasyToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZapasyToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZapasyToolStripMenuItem2 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZapasyToolStripMenuItem3 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObrotyZbiorczoToolStripMenuItem As Windows.Forms.ToolStripMenuItem
End Class
