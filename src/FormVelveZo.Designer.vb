Partial Class FormVelveZo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the MDI Form Designer
    'It can be modified using the MDI Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormVelveZo))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.WyjścieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OkresyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiesiaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtworzNowyMiesiacToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZamknijMiesiacToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CofnijZamkniecieMiesiacaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsunMiesiacToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OkresyBilansoweToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NowyRokBilansowyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsunRokBilansowyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WczytajBilansOtwarciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZmienOkresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KsiegaGlownaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontaKsiegoweToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontaKsiegoweSyntetyczneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtrybutyKontKsiegowychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RodzajeAtrybutowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportAtrybutowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZnacznikiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZestawienieSaldIObrotówToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieSaldIObrotówodwrotneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieBilansuOtwarciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieSaldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawieniePlanuKontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.RaportKasowyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaportBankowyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DziennikiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DokumentyKsiegoweToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DokumentyKorektBOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WykazDziennikowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DziennikiDokumentowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DziennikiKorektBOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutomatyczneDekretowanieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.WyszukiwaniePozycjiKsiegowychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieDziennikówToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieDekretowZDziennikowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZestawienieAnalityczneTransakcjiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RejestryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RejestryVATZakupuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RejestryVATSprzedażyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WykazRejestrowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WykazRejestryZakupuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WykazRejestrySprzedażyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZestawienieRejestrowVATZakupuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieSumRejestrowVATZakupuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieFakturZakupuWgDziennikówToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZestawienieRejestrowVATSprzedazyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RozrachunkiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransakcjeNierozliczoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransakcjeRozliczoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.FakturyDoZaplatyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RachunkiBankoweToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WyeksportowanePrzelewyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZestawienieTransakcjiNierozliczonychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PotwierdzeniaSaldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PotwierdzeniaSaldZerowychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WezwaniaDoZaplatyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrukturaNaleznosciIZobowiazanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZestawienieTransakcjiRozliczonychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotyOdsetkoweToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OprocentowanieOdsetekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZestawienieZłychDługówToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaportyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RachunekZyskowIStratKalkulacyjnyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RachunekZyskowIStratPorownawczyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BilansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeklaracjaVAT7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wersja2011ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wersja2013ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wersja20132ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeklaracjaPIT5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeklaracjaPIT5LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikDzialalnosciDETALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrotyZbiorczoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiZbiorczeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZapasyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiDzierzawToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikDzialalnosciDZIERZAWYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrotyZbiorczoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiZbiorczeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZapasyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiProdukcjiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikDzialalnosciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrotyZbiorczoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiZbiorczeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZapasyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiHurtuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikDzialalnosciToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrotyZbiorczoToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiZbiorczeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZapasyToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.SprawozdaniaPomocniczeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sprawozdanie1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sprawozdanie2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.SerwerRaportowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaportyLokalneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeklaracjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefinicjeObliczeńToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WwwedeklaracjegovplToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzablonyKsiegowanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzablonyZakupuISprzdazyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoleceniaKsiegowaniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MiejscaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperacjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WzorceKsiegowanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzablonyDokumentowKasowychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoleceniaKsiegowaniaToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.KasyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperacjeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WzorceKsiegowanToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.BazyDanychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlgorytmyDekretowaniaPlacToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoleceniaKsiegowaniaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.KartyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WzorceKsiegowanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoleceniaKsiegowaniaToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.KsiegiInwentarzoweToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WzorceKsiegowanToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Narzedzia = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupBazyDanychToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaneFirmyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonfiguracjaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UprawnieniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UzytkownicyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrupyUprawnienToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.Info = New VelveZo.StatusStripInfo()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Enabled = False
        Me.MenuStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WyjścieToolStripMenuItem, Me.OkresyToolStripMenuItem, Me.KsiegaGlownaToolStripMenuItem, Me.DziennikiToolStripMenuItem, Me.RejestryToolStripMenuItem, Me.RozrachunkiToolStripMenuItem, Me.RaportyToolStripMenuItem, Me.ToolStripMenuItem1, Me.SzablonyKsiegowanToolStripMenuItem, Me.Narzedzia, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1035, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'WyjścieToolStripMenuItem
        '
        Me.WyjścieToolStripMenuItem.Name = "WyjścieToolStripMenuItem"
        Me.WyjścieToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.WyjścieToolStripMenuItem.Text = "Wyjście"
        '
        'OkresyToolStripMenuItem
        '
        Me.OkresyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MiesiaceToolStripMenuItem, Me.OkresyBilansoweToolStripMenuItem1, Me.ZmienOkresToolStripMenuItem})
        Me.OkresyToolStripMenuItem.Name = "OkresyToolStripMenuItem"
        Me.OkresyToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.OkresyToolStripMenuItem.Text = "Okresy"
        '
        'MiesiaceToolStripMenuItem
        '
        Me.MiesiaceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OtworzNowyMiesiacToolStripMenuItem, Me.ZamknijMiesiacToolStripMenuItem, Me.CofnijZamkniecieMiesiacaToolStripMenuItem, Me.UsunMiesiacToolStripMenuItem})
        Me.MiesiaceToolStripMenuItem.Name = "MiesiaceToolStripMenuItem"
        Me.MiesiaceToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.MiesiaceToolStripMenuItem.Text = "Miesiące"
        '
        'OtworzNowyMiesiacToolStripMenuItem
        '
        Me.OtworzNowyMiesiacToolStripMenuItem.Name = "OtworzNowyMiesiacToolStripMenuItem"
        Me.OtworzNowyMiesiacToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.OtworzNowyMiesiacToolStripMenuItem.Text = "Nowy miesiąc"
        '
        'ZamknijMiesiacToolStripMenuItem
        '
        Me.ZamknijMiesiacToolStripMenuItem.Name = "ZamknijMiesiacToolStripMenuItem"
        Me.ZamknijMiesiacToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ZamknijMiesiacToolStripMenuItem.Text = "Zamknij miesiąc"
        '
        'CofnijZamkniecieMiesiacaToolStripMenuItem
        '
        Me.CofnijZamkniecieMiesiacaToolStripMenuItem.Name = "CofnijZamkniecieMiesiacaToolStripMenuItem"
        Me.CofnijZamkniecieMiesiacaToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.CofnijZamkniecieMiesiacaToolStripMenuItem.Text = "Cofnij zamknięcie miesiąca"
        '
        'UsunMiesiacToolStripMenuItem
        '
        Me.UsunMiesiacToolStripMenuItem.Name = "UsunMiesiacToolStripMenuItem"
        Me.UsunMiesiacToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.UsunMiesiacToolStripMenuItem.Text = "Usuń miesiąc"
        '
        'OkresyBilansoweToolStripMenuItem1
        '
        Me.OkresyBilansoweToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NowyRokBilansowyToolStripMenuItem, Me.UsunRokBilansowyToolStripMenuItem, Me.WczytajBilansOtwarciaToolStripMenuItem})
        Me.OkresyBilansoweToolStripMenuItem1.Name = "OkresyBilansoweToolStripMenuItem1"
        Me.OkresyBilansoweToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.OkresyBilansoweToolStripMenuItem1.Text = "Okresy bilansowe"
        '
        'NowyRokBilansowyToolStripMenuItem
        '
        Me.NowyRokBilansowyToolStripMenuItem.Name = "NowyRokBilansowyToolStripMenuItem"
        Me.NowyRokBilansowyToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.NowyRokBilansowyToolStripMenuItem.Text = "Nowy rok bilansowy"
        '
        'UsunRokBilansowyToolStripMenuItem
        '
        Me.UsunRokBilansowyToolStripMenuItem.Name = "UsunRokBilansowyToolStripMenuItem"
        Me.UsunRokBilansowyToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.UsunRokBilansowyToolStripMenuItem.Text = "Usun rok bilansowy"
        '
        'WczytajBilansOtwarciaToolStripMenuItem
        '
        Me.WczytajBilansOtwarciaToolStripMenuItem.Name = "WczytajBilansOtwarciaToolStripMenuItem"
        Me.WczytajBilansOtwarciaToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.WczytajBilansOtwarciaToolStripMenuItem.Text = "Wczytaj bilans otwarcia"
        '
        'ZmienOkresToolStripMenuItem
        '
        Me.ZmienOkresToolStripMenuItem.Name = "ZmienOkresToolStripMenuItem"
        Me.ZmienOkresToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ZmienOkresToolStripMenuItem.Text = "Zmień okres"
        '
        'KsiegaGlownaToolStripMenuItem
        '
        Me.KsiegaGlownaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KontaKsiegoweToolStripMenuItem, Me.KontaKsiegoweSyntetyczneToolStripMenuItem, Me.AtrybutyKontKsiegowychToolStripMenuItem, Me.ZnacznikiToolStripMenuItem, Me.ToolStripSeparator4, Me.ZestawienieSaldIObrotówToolStripMenuItem, Me.ZestawienieSaldIObrotówodwrotneToolStripMenuItem, Me.ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem, Me.ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem, Me.ZestawienieBilansuOtwarciaToolStripMenuItem, Me.ZestawienieSaldToolStripMenuItem, Me.ZestawieniePlanuKontToolStripMenuItem, Me.ToolStripSeparator22, Me.RaportKasowyToolStripMenuItem, Me.RaportBankowyToolStripMenuItem})
        Me.KsiegaGlownaToolStripMenuItem.Name = "KsiegaGlownaToolStripMenuItem"
        Me.KsiegaGlownaToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.KsiegaGlownaToolStripMenuItem.Text = "Ksiega główna"
        '
        'KontaKsiegoweToolStripMenuItem
        '
        Me.KontaKsiegoweToolStripMenuItem.Image = My.Resources.Resources.TableHS
        Me.KontaKsiegoweToolStripMenuItem.Name = "KontaKsiegoweToolStripMenuItem"
        Me.KontaKsiegoweToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.KontaKsiegoweToolStripMenuItem.Text = "Konta księgowe"
        '
        'KontaKsiegoweSyntetyczneToolStripMenuItem
        '
        Me.KontaKsiegoweSyntetyczneToolStripMenuItem.Name = "KontaKsiegoweSyntetyczneToolStripMenuItem"
        Me.KontaKsiegoweSyntetyczneToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.KontaKsiegoweSyntetyczneToolStripMenuItem.Text = "Konta księgowe syntetyczne"
        '
        'AtrybutyKontKsiegowychToolStripMenuItem
        '
        Me.AtrybutyKontKsiegowychToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RodzajeAtrybutowToolStripMenuItem, Me.ImportAtrybutowToolStripMenuItem})
        Me.AtrybutyKontKsiegowychToolStripMenuItem.Name = "AtrybutyKontKsiegowychToolStripMenuItem"
        Me.AtrybutyKontKsiegowychToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.AtrybutyKontKsiegowychToolStripMenuItem.Text = "Atrybuty kont księgowych"
        '
        'RodzajeAtrybutowToolStripMenuItem
        '
        Me.RodzajeAtrybutowToolStripMenuItem.Name = "RodzajeAtrybutowToolStripMenuItem"
        Me.RodzajeAtrybutowToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RodzajeAtrybutowToolStripMenuItem.Text = "Rodzaje atrybutów"
        '
        'ImportAtrybutowToolStripMenuItem
        '
        Me.ImportAtrybutowToolStripMenuItem.Name = "ImportAtrybutowToolStripMenuItem"
        Me.ImportAtrybutowToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ImportAtrybutowToolStripMenuItem.Text = "Import atrybutów"
        '
        'ZnacznikiToolStripMenuItem
        '
        Me.ZnacznikiToolStripMenuItem.Name = "ZnacznikiToolStripMenuItem"
        Me.ZnacznikiToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZnacznikiToolStripMenuItem.Text = "Znaczniki"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(323, 6)
        '
        'ZestawienieSaldIObrotówToolStripMenuItem
        '
        Me.ZestawienieSaldIObrotówToolStripMenuItem.Name = "ZestawienieSaldIObrotówToolStripMenuItem"
        Me.ZestawienieSaldIObrotówToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZestawienieSaldIObrotówToolStripMenuItem.Text = "Zestawienie sald i obrotów"
        '
        'ZestawienieSaldIObrotówodwrotneToolStripMenuItem
        '
        Me.ZestawienieSaldIObrotówodwrotneToolStripMenuItem.Name = "ZestawienieSaldIObrotówodwrotneToolStripMenuItem"
        Me.ZestawienieSaldIObrotówodwrotneToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZestawienieSaldIObrotówodwrotneToolStripMenuItem.Text = "Zestawienie sald i obrotów (odwrotne)"
        '
        'ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem
        '
        Me.ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem.Name = "ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem"
        Me.ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZestawienieObrotówIBilansuOtwarciaToolStripMenuItem.Text = "Zestawienie obrotów i bilansu otwarcia"
        '
        'ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem
        '
        Me.ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem.Name = "ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem"
        Me.ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZestawienieObrotówSaldIBilansuOtwarciaToolStripMenuItem.Text = "Zestawienie obrotów, sald i bilansu otwarcia"
        '
        'ZestawienieBilansuOtwarciaToolStripMenuItem
        '
        Me.ZestawienieBilansuOtwarciaToolStripMenuItem.Name = "ZestawienieBilansuOtwarciaToolStripMenuItem"
        Me.ZestawienieBilansuOtwarciaToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZestawienieBilansuOtwarciaToolStripMenuItem.Text = "Zestawienie bilansu otwarcia"
        '
        'ZestawienieSaldToolStripMenuItem
        '
        Me.ZestawienieSaldToolStripMenuItem.Name = "ZestawienieSaldToolStripMenuItem"
        Me.ZestawienieSaldToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZestawienieSaldToolStripMenuItem.Text = "Zestawienie sald"
        '
        'ZestawieniePlanuKontToolStripMenuItem
        '
        Me.ZestawieniePlanuKontToolStripMenuItem.Name = "ZestawieniePlanuKontToolStripMenuItem"
        Me.ZestawieniePlanuKontToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.ZestawieniePlanuKontToolStripMenuItem.Text = "Zestawienie planu kont"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(323, 6)
        '
        'RaportKasowyToolStripMenuItem
        '
        Me.RaportKasowyToolStripMenuItem.Name = "RaportKasowyToolStripMenuItem"
        Me.RaportKasowyToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.RaportKasowyToolStripMenuItem.Text = "Raport kasowy"
        '
        'RaportBankowyToolStripMenuItem
        '
        Me.RaportBankowyToolStripMenuItem.Name = "RaportBankowyToolStripMenuItem"
        Me.RaportBankowyToolStripMenuItem.Size = New System.Drawing.Size(326, 22)
        Me.RaportBankowyToolStripMenuItem.Text = "Raport bankowy"
        '
        'DziennikiToolStripMenuItem
        '
        Me.DziennikiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DokumentyKsiegoweToolStripMenuItem, Me.DokumentyKorektBOToolStripMenuItem, Me.WykazDziennikowToolStripMenuItem, Me.ToolStripSeparator13, Me.AutomatyczneDekretowanieToolStripMenuItem, Me.AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem, Me.AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem, Me.ToolStripSeparator1, Me.WyszukiwaniePozycjiKsiegowychToolStripMenuItem, Me.ZestawienieDziennikówToolStripMenuItem, Me.ZestawienieDekretowZDziennikowToolStripMenuItem, Me.ToolStripSeparator23, Me.ZestawienieAnalityczneTransakcjiToolStripMenuItem, Me.ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1})
        Me.DziennikiToolStripMenuItem.Name = "DziennikiToolStripMenuItem"
        Me.DziennikiToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.DziennikiToolStripMenuItem.Text = "Dzienniki"
        '
        'DokumentyKsiegoweToolStripMenuItem
        '
        Me.DokumentyKsiegoweToolStripMenuItem.Image = My.Resources.Resources.Book_openHS
        Me.DokumentyKsiegoweToolStripMenuItem.Name = "DokumentyKsiegoweToolStripMenuItem"
        Me.DokumentyKsiegoweToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.DokumentyKsiegoweToolStripMenuItem.Text = "Dokumenty księgowe"
        '
        'DokumentyKorektBOToolStripMenuItem
        '
        Me.DokumentyKorektBOToolStripMenuItem.Name = "DokumentyKorektBOToolStripMenuItem"
        Me.DokumentyKorektBOToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.DokumentyKorektBOToolStripMenuItem.Text = "Dokumenty korekt BO"
        '
        'WykazDziennikowToolStripMenuItem
        '
        Me.WykazDziennikowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DziennikiDokumentowToolStripMenuItem, Me.DziennikiKorektBOToolStripMenuItem})
        Me.WykazDziennikowToolStripMenuItem.Name = "WykazDziennikowToolStripMenuItem"
        Me.WykazDziennikowToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.WykazDziennikowToolStripMenuItem.Text = "Wykaz dzienników"
        '
        'DziennikiDokumentowToolStripMenuItem
        '
        Me.DziennikiDokumentowToolStripMenuItem.Name = "DziennikiDokumentowToolStripMenuItem"
        Me.DziennikiDokumentowToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DziennikiDokumentowToolStripMenuItem.Text = "Dzienniki dokumentów"
        '
        'DziennikiKorektBOToolStripMenuItem
        '
        Me.DziennikiKorektBOToolStripMenuItem.Name = "DziennikiKorektBOToolStripMenuItem"
        Me.DziennikiKorektBOToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DziennikiKorektBOToolStripMenuItem.Text = "Dzienniki korekt BO"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(361, 6)
        '
        'AutomatyczneDekretowanieToolStripMenuItem
        '
        Me.AutomatyczneDekretowanieToolStripMenuItem.Name = "AutomatyczneDekretowanieToolStripMenuItem"
        Me.AutomatyczneDekretowanieToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.AutomatyczneDekretowanieToolStripMenuItem.Text = "Automatyczne dekretowanie"
        '
        'AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem
        '
        Me.AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem.Image = My.Resources.Resources.PageUpHS
        Me.AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem.Name = "AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem"
        Me.AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.AutomatyczneDekretowanieWyciagowBankowychToolStripMenuItem.Text = "Automatyczne dekretowanie wyciągów bankowych"
        '
        'AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem
        '
        Me.AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem.Image = My.Resources.Resources.PageUpHS
        Me.AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem.Name = "AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem"
        Me.AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.AutomatyczneDekretowaniePrzyrostoweToolStripMenuItem.Text = "Automatyczne dekretowanie przyrostowe"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(361, 6)
        '
        'WyszukiwaniePozycjiKsiegowychToolStripMenuItem
        '
        Me.WyszukiwaniePozycjiKsiegowychToolStripMenuItem.Image = My.Resources.Resources.ActualSizeHS
        Me.WyszukiwaniePozycjiKsiegowychToolStripMenuItem.Name = "WyszukiwaniePozycjiKsiegowychToolStripMenuItem"
        Me.WyszukiwaniePozycjiKsiegowychToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.WyszukiwaniePozycjiKsiegowychToolStripMenuItem.Text = "Wyszukiwanie pozycji księgowych"
        '
        'ZestawienieDziennikówToolStripMenuItem
        '
        Me.ZestawienieDziennikówToolStripMenuItem.Name = "ZestawienieDziennikówToolStripMenuItem"
        Me.ZestawienieDziennikówToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.ZestawienieDziennikówToolStripMenuItem.Text = "Zestawienie dzienników"
        '
        'ZestawienieDekretowZDziennikowToolStripMenuItem
        '
        Me.ZestawienieDekretowZDziennikowToolStripMenuItem.Name = "ZestawienieDekretowZDziennikowToolStripMenuItem"
        Me.ZestawienieDekretowZDziennikowToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.ZestawienieDekretowZDziennikowToolStripMenuItem.Text = "Zestawienie dekretów z dzienników"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(361, 6)
        '
        'ZestawienieAnalityczneTransakcjiToolStripMenuItem
        '
        Me.ZestawienieAnalityczneTransakcjiToolStripMenuItem.Name = "ZestawienieAnalityczneTransakcjiToolStripMenuItem"
        Me.ZestawienieAnalityczneTransakcjiToolStripMenuItem.Size = New System.Drawing.Size(364, 22)
        Me.ZestawienieAnalityczneTransakcjiToolStripMenuItem.Text = "Zestawienie analityczne transakcji"
        '
        'ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1
        '
        Me.ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1.Name = "ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1"
        Me.ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1.Size = New System.Drawing.Size(364, 22)
        Me.ZestawienieHistoriiObrotówNaKontachToolStripMenuItem1.Text = "Zestawienie historii obrotów na kontach"
        '
        'RejestryToolStripMenuItem
        '
        Me.RejestryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RejestryVATZakupuToolStripMenuItem, Me.RejestryVATSprzedażyToolStripMenuItem, Me.WykazRejestrowToolStripMenuItem, Me.ToolStripSeparator9, Me.ZestawienieRejestrowVATZakupuToolStripMenuItem, Me.ZestawienieSumRejestrowVATZakupuToolStripMenuItem, Me.ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem, Me.ZestawienieFakturZakupuWgDziennikówToolStripMenuItem, Me.ToolStripSeparator14, Me.ZestawienieRejestrowVATSprzedazyToolStripMenuItem, Me.ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem, Me.ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem, Me.ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem})
        Me.RejestryToolStripMenuItem.Name = "RejestryToolStripMenuItem"
        Me.RejestryToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.RejestryToolStripMenuItem.Text = "Rejestry VAT"
        '
        'RejestryVATZakupuToolStripMenuItem
        '
        Me.RejestryVATZakupuToolStripMenuItem.Image = My.Resources.Resources.ImportXMLHS
        Me.RejestryVATZakupuToolStripMenuItem.Name = "RejestryVATZakupuToolStripMenuItem"
        Me.RejestryVATZakupuToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.RejestryVATZakupuToolStripMenuItem.Text = "Rejestry VAT zakupu"
        '
        'RejestryVATSprzedażyToolStripMenuItem
        '
        Me.RejestryVATSprzedażyToolStripMenuItem.Image = My.Resources.Resources.ImportXMLHS
        Me.RejestryVATSprzedażyToolStripMenuItem.Name = "RejestryVATSprzedażyToolStripMenuItem"
        Me.RejestryVATSprzedażyToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.RejestryVATSprzedażyToolStripMenuItem.Text = "Rejestry VAT sprzedaży"
        '
        'WykazRejestrowToolStripMenuItem
        '
        Me.WykazRejestrowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WykazRejestryZakupuToolStripMenuItem, Me.WykazRejestrySprzedażyToolStripMenuItem})
        Me.WykazRejestrowToolStripMenuItem.Name = "WykazRejestrowToolStripMenuItem"
        Me.WykazRejestrowToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.WykazRejestrowToolStripMenuItem.Text = "Wykaz rejestrów VAT"
        '
        'WykazRejestryZakupuToolStripMenuItem
        '
        Me.WykazRejestryZakupuToolStripMenuItem.Name = "WykazRejestryZakupuToolStripMenuItem"
        Me.WykazRejestryZakupuToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.WykazRejestryZakupuToolStripMenuItem.Text = "Rejestry zakupu"
        '
        'WykazRejestrySprzedażyToolStripMenuItem
        '
        Me.WykazRejestrySprzedażyToolStripMenuItem.Name = "WykazRejestrySprzedażyToolStripMenuItem"
        Me.WykazRejestrySprzedażyToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.WykazRejestrySprzedażyToolStripMenuItem.Text = "Rejestry sprzedaży"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(340, 6)
        '
        'ZestawienieRejestrowVATZakupuToolStripMenuItem
        '
        Me.ZestawienieRejestrowVATZakupuToolStripMenuItem.Name = "ZestawienieRejestrowVATZakupuToolStripMenuItem"
        Me.ZestawienieRejestrowVATZakupuToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZestawienieRejestrowVATZakupuToolStripMenuItem.Text = "Zestawienie rejestrów VAT zakupu"
        '
        'ZestawienieSumRejestrowVATZakupuToolStripMenuItem
        '
        Me.ZestawienieSumRejestrowVATZakupuToolStripMenuItem.Name = "ZestawienieSumRejestrowVATZakupuToolStripMenuItem"
        Me.ZestawienieSumRejestrowVATZakupuToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZestawienieSumRejestrowVATZakupuToolStripMenuItem.Text = "Zestawienie sum rejestrów VAT zakupu"
        '
        'ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem
        '
        Me.ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem.Name = "ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem"
        Me.ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZestawienieFakturZakupuWgKontrahentówToolStripMenuItem.Text = "Zestawienie faktur zakupu wg kontrahentów"
        '
        'ZestawienieFakturZakupuWgDziennikówToolStripMenuItem
        '
        Me.ZestawienieFakturZakupuWgDziennikówToolStripMenuItem.Name = "ZestawienieFakturZakupuWgDziennikówToolStripMenuItem"
        Me.ZestawienieFakturZakupuWgDziennikówToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZestawienieFakturZakupuWgDziennikówToolStripMenuItem.Text = "Zestawienie faktur zakupu wg dzienników"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(340, 6)
        '
        'ZestawienieRejestrowVATSprzedazyToolStripMenuItem
        '
        Me.ZestawienieRejestrowVATSprzedazyToolStripMenuItem.Name = "ZestawienieRejestrowVATSprzedazyToolStripMenuItem"
        Me.ZestawienieRejestrowVATSprzedazyToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZestawienieRejestrowVATSprzedazyToolStripMenuItem.Text = "Zestawienie rejestrów VAT sprzedaży"
        '
        'ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem
        '
        Me.ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem.Name = "ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem"
        Me.ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZestawienieSumRejestrowVATSprzedazyToolStripMenuItem.Text = "Zestawienie sum rejestrów VAT sprzedaży"
        '
        'ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem
        '
        Me.ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem.Name = "ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem"
        Me.ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZestawienieFakturSprzedazyWgKontrahentówToolStripMenuItem.Text = "Zestawienie faktur sprzedaży wg kontrahentów"
        '
        'ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem
        '
        Me.ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem.Name = "ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem"
        Me.ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem.Size = New System.Drawing.Size(343, 22)
        Me.ZesatwienieFakturSprzedażyWgDziennikówToolStripMenuItem.Text = "Zesatwienie faktur sprzedaży wg dzienników"
        '
        'RozrachunkiToolStripMenuItem
        '
        Me.RozrachunkiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransakcjeNierozliczoneToolStripMenuItem, Me.TransakcjeRozliczoneToolStripMenuItem, Me.ToolStripSeparator3, Me.FakturyDoZaplatyToolStripMenuItem, Me.RachunkiBankoweToolStripMenuItem1, Me.WyeksportowanePrzelewyToolStripMenuItem, Me.ToolStripSeparator12, Me.ZestawienieTransakcjiNierozliczonychToolStripMenuItem, Me.PotwierdzeniaSaldToolStripMenuItem, Me.PotwierdzeniaSaldZerowychToolStripMenuItem, Me.WezwaniaDoZaplatyToolStripMenuItem, Me.StrukturaNaleznosciIZobowiazanToolStripMenuItem, Me.ToolStripSeparator15, Me.ZestawienieTransakcjiRozliczonychToolStripMenuItem, Me.NotyOdsetkoweToolStripMenuItem, Me.OprocentowanieOdsetekToolStripMenuItem, Me.ToolStripSeparator27, Me.ZestawienieZłychDługówToolStripMenuItem})
        Me.RozrachunkiToolStripMenuItem.Name = "RozrachunkiToolStripMenuItem"
        Me.RozrachunkiToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.RozrachunkiToolStripMenuItem.Text = "Rozrachunki"
        '
        'TransakcjeNierozliczoneToolStripMenuItem
        '
        Me.TransakcjeNierozliczoneToolStripMenuItem.Image = My.Resources.Resources.CheckGrammarHS
        Me.TransakcjeNierozliczoneToolStripMenuItem.Name = "TransakcjeNierozliczoneToolStripMenuItem"
        Me.TransakcjeNierozliczoneToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.TransakcjeNierozliczoneToolStripMenuItem.Text = "Transakcje nierozliczone"
        '
        'TransakcjeRozliczoneToolStripMenuItem
        '
        Me.TransakcjeRozliczoneToolStripMenuItem.Name = "TransakcjeRozliczoneToolStripMenuItem"
        Me.TransakcjeRozliczoneToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.TransakcjeRozliczoneToolStripMenuItem.Text = "Transakcje rozliczone"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(302, 6)
        '
        'FakturyDoZaplatyToolStripMenuItem
        '
        Me.FakturyDoZaplatyToolStripMenuItem.Image = My.Resources.Resources.ExpirationHS
        Me.FakturyDoZaplatyToolStripMenuItem.Name = "FakturyDoZaplatyToolStripMenuItem"
        Me.FakturyDoZaplatyToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.FakturyDoZaplatyToolStripMenuItem.Text = "Faktury do zapłaty"
        '
        'RachunkiBankoweToolStripMenuItem1
        '
        Me.RachunkiBankoweToolStripMenuItem1.Name = "RachunkiBankoweToolStripMenuItem1"
        Me.RachunkiBankoweToolStripMenuItem1.Size = New System.Drawing.Size(305, 22)
        Me.RachunkiBankoweToolStripMenuItem1.Text = "Rachunki bankowe"
        '
        'WyeksportowanePrzelewyToolStripMenuItem
        '
        Me.WyeksportowanePrzelewyToolStripMenuItem.Name = "WyeksportowanePrzelewyToolStripMenuItem"
        Me.WyeksportowanePrzelewyToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.WyeksportowanePrzelewyToolStripMenuItem.Text = "Wyeksportowane przelewy"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(302, 6)
        '
        'ZestawienieTransakcjiNierozliczonychToolStripMenuItem
        '
        Me.ZestawienieTransakcjiNierozliczonychToolStripMenuItem.Name = "ZestawienieTransakcjiNierozliczonychToolStripMenuItem"
        Me.ZestawienieTransakcjiNierozliczonychToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.ZestawienieTransakcjiNierozliczonychToolStripMenuItem.Text = "Zestawienie transakcji nierozliczonych"
        '
        'PotwierdzeniaSaldToolStripMenuItem
        '
        Me.PotwierdzeniaSaldToolStripMenuItem.Name = "PotwierdzeniaSaldToolStripMenuItem"
        Me.PotwierdzeniaSaldToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.PotwierdzeniaSaldToolStripMenuItem.Text = "Potwierdzenia sald"
        '
        'PotwierdzeniaSaldZerowychToolStripMenuItem
        '
        Me.PotwierdzeniaSaldZerowychToolStripMenuItem.Name = "PotwierdzeniaSaldZerowychToolStripMenuItem"
        Me.PotwierdzeniaSaldZerowychToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.PotwierdzeniaSaldZerowychToolStripMenuItem.Text = "Potwierdzenia sald zerowych"
        '
        'WezwaniaDoZaplatyToolStripMenuItem
        '
        Me.WezwaniaDoZaplatyToolStripMenuItem.Name = "WezwaniaDoZaplatyToolStripMenuItem"
        Me.WezwaniaDoZaplatyToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.WezwaniaDoZaplatyToolStripMenuItem.Text = "Wezwania do zapłaty"
        '
        'StrukturaNaleznosciIZobowiazanToolStripMenuItem
        '
        Me.StrukturaNaleznosciIZobowiazanToolStripMenuItem.Name = "StrukturaNaleznosciIZobowiazanToolStripMenuItem"
        Me.StrukturaNaleznosciIZobowiazanToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.StrukturaNaleznosciIZobowiazanToolStripMenuItem.Text = "Struktura wieku należności i zobowiązań"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(302, 6)
        '
        'ZestawienieTransakcjiRozliczonychToolStripMenuItem
        '
        Me.ZestawienieTransakcjiRozliczonychToolStripMenuItem.Name = "ZestawienieTransakcjiRozliczonychToolStripMenuItem"
        Me.ZestawienieTransakcjiRozliczonychToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.ZestawienieTransakcjiRozliczonychToolStripMenuItem.Text = "Zestawienie transakcji rozliczonych"
        '
        'NotyOdsetkoweToolStripMenuItem
        '
        Me.NotyOdsetkoweToolStripMenuItem.Name = "NotyOdsetkoweToolStripMenuItem"
        Me.NotyOdsetkoweToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.NotyOdsetkoweToolStripMenuItem.Text = "Noty odsetkowe"
        '
        'OprocentowanieOdsetekToolStripMenuItem
        '
        Me.OprocentowanieOdsetekToolStripMenuItem.Name = "OprocentowanieOdsetekToolStripMenuItem"
        Me.OprocentowanieOdsetekToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.OprocentowanieOdsetekToolStripMenuItem.Text = "Oprocentowanie odsetek"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(302, 6)
        '
        'ZestawienieZłychDługówToolStripMenuItem
        '
        Me.ZestawienieZłychDługówToolStripMenuItem.Name = "ZestawienieZłychDługówToolStripMenuItem"
        Me.ZestawienieZłychDługówToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.ZestawienieZłychDługówToolStripMenuItem.Text = "Zestawienie złych długów"
        '
        'RaportyToolStripMenuItem
        '
        Me.RaportyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RachunekZyskowIStratKalkulacyjnyToolStripMenuItem, Me.RachunekZyskowIStratPorownawczyToolStripMenuItem, Me.BilansToolStripMenuItem, Me.ToolStripSeparator20, Me.DeklaracjaVAT7ToolStripMenuItem, Me.DeklaracjaPIT5ToolStripMenuItem, Me.DeklaracjaPIT5LToolStripMenuItem, Me.ToolStripSeparator19, Me.WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem, Me.WynikiDzierzawToolStripMenuItem, Me.WynikiProdukcjiToolStripMenuItem, Me.WynikiHurtuToolStripMenuItem, Me.ToolStripSeparator21, Me.SprawozdaniaPomocniczeToolStripMenuItem, Me.ToolStripSeparator18, Me.SerwerRaportowToolStripMenuItem, Me.RaportyLokalneToolStripMenuItem})
        Me.RaportyToolStripMenuItem.Name = "RaportyToolStripMenuItem"
        Me.RaportyToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.RaportyToolStripMenuItem.Text = "Sprawozdania"
        '
        'RachunekZyskowIStratKalkulacyjnyToolStripMenuItem
        '
        Me.RachunekZyskowIStratKalkulacyjnyToolStripMenuItem.Name = "RachunekZyskowIStratKalkulacyjnyToolStripMenuItem"
        Me.RachunekZyskowIStratKalkulacyjnyToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.RachunekZyskowIStratKalkulacyjnyToolStripMenuItem.Text = "Rachunek zysków i strat (wariant kalkulacyjny)"
        '
        'RachunekZyskowIStratPorownawczyToolStripMenuItem
        '
        Me.RachunekZyskowIStratPorownawczyToolStripMenuItem.Name = "RachunekZyskowIStratPorownawczyToolStripMenuItem"
        Me.RachunekZyskowIStratPorownawczyToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.RachunekZyskowIStratPorownawczyToolStripMenuItem.Text = "Rachunek zysków i strat (wariant porównawczy)"
        '
        'BilansToolStripMenuItem
        '
        Me.BilansToolStripMenuItem.Name = "BilansToolStripMenuItem"
        Me.BilansToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.BilansToolStripMenuItem.Text = "Bilans"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(346, 6)
        '
        'DeklaracjaVAT7ToolStripMenuItem
        '
        Me.DeklaracjaVAT7ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Wersja2011ToolStripMenuItem, Me.Wersja2013ToolStripMenuItem, Me.Wersja20132ToolStripMenuItem})
        Me.DeklaracjaVAT7ToolStripMenuItem.Name = "DeklaracjaVAT7ToolStripMenuItem"
        Me.DeklaracjaVAT7ToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.DeklaracjaVAT7ToolStripMenuItem.Text = "Deklaracja VAT-7"
        Me.DeklaracjaVAT7ToolStripMenuItem.Visible = False
        '
        'Wersja2011ToolStripMenuItem
        '
        Me.Wersja2011ToolStripMenuItem.Name = "Wersja2011ToolStripMenuItem"
        Me.Wersja2011ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.Wersja2011ToolStripMenuItem.Text = "Wersja 2011"
        '
        'Wersja2013ToolStripMenuItem
        '
        Me.Wersja2013ToolStripMenuItem.Name = "Wersja2013ToolStripMenuItem"
        Me.Wersja2013ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.Wersja2013ToolStripMenuItem.Text = "Wersja 2013 (v13)"
        '
        'Wersja20132ToolStripMenuItem
        '
        Me.Wersja20132ToolStripMenuItem.Name = "Wersja20132ToolStripMenuItem"
        Me.Wersja20132ToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.Wersja20132ToolStripMenuItem.Text = "Wersja 2013 (v14)"
        '
        'DeklaracjaPIT5ToolStripMenuItem
        '
        Me.DeklaracjaPIT5ToolStripMenuItem.Name = "DeklaracjaPIT5ToolStripMenuItem"
        Me.DeklaracjaPIT5ToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.DeklaracjaPIT5ToolStripMenuItem.Text = "Deklaracja PIT-5"
        Me.DeklaracjaPIT5ToolStripMenuItem.Visible = False
        '
        'DeklaracjaPIT5LToolStripMenuItem
        '
        Me.DeklaracjaPIT5LToolStripMenuItem.Name = "DeklaracjaPIT5LToolStripMenuItem"
        Me.DeklaracjaPIT5LToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.DeklaracjaPIT5LToolStripMenuItem.Text = "Deklaracja PIT-5L"
        Me.DeklaracjaPIT5LToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(346, 6)
        '
        'WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem
        '
        Me.WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WynikDzialalnosciDETALToolStripMenuItem, Me.ObrotyZbiorczoToolStripMenuItem, Me.WynikiZbiorczeToolStripMenuItem, Me.ZapasyToolStripMenuItem})
        Me.WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem.Name = "WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem"
        Me.WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.WynikiDzialalnosciPlacowekDetalicznychToolStripMenuItem.Text = "Wyniki detalu"
        '
        'WynikDzialalnosciDETALToolStripMenuItem
        '
        Me.WynikDzialalnosciDETALToolStripMenuItem.Name = "WynikDzialalnosciDETALToolStripMenuItem"
        Me.WynikDzialalnosciDETALToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.WynikDzialalnosciDETALToolStripMenuItem.Text = "Wynik działalności"
        '
        'ObrotyZbiorczoToolStripMenuItem
        '
        Me.ObrotyZbiorczoToolStripMenuItem.Name = "ObrotyZbiorczoToolStripMenuItem"
        Me.ObrotyZbiorczoToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ObrotyZbiorczoToolStripMenuItem.Text = "Obroty zbiorczo"
        '
        'WynikiZbiorczeToolStripMenuItem
        '
        Me.WynikiZbiorczeToolStripMenuItem.Name = "WynikiZbiorczeToolStripMenuItem"
        Me.WynikiZbiorczeToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.WynikiZbiorczeToolStripMenuItem.Text = "Wyniki zbiorczo"
        '
        'ZapasyToolStripMenuItem
        '
        Me.ZapasyToolStripMenuItem.Name = "ZapasyToolStripMenuItem"
        Me.ZapasyToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ZapasyToolStripMenuItem.Text = "Zapasy zbiorczo"
        '
        'WynikiDzierzawToolStripMenuItem
        '
        Me.WynikiDzierzawToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WynikDzialalnosciDZIERZAWYToolStripMenuItem, Me.ObrotyZbiorczoToolStripMenuItem1, Me.WynikiZbiorczeToolStripMenuItem1, Me.ZapasyToolStripMenuItem1})
        Me.WynikiDzierzawToolStripMenuItem.Name = "WynikiDzierzawToolStripMenuItem"
        Me.WynikiDzierzawToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.WynikiDzierzawToolStripMenuItem.Text = "Wyniki dzierżaw"
        '
        'WynikDzialalnosciDZIERZAWYToolStripMenuItem
        '
        Me.WynikDzialalnosciDZIERZAWYToolStripMenuItem.Name = "WynikDzialalnosciDZIERZAWYToolStripMenuItem"
        Me.WynikDzialalnosciDZIERZAWYToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.WynikDzialalnosciDZIERZAWYToolStripMenuItem.Text = "Wynik działalności"
        '
        'ObrotyZbiorczoToolStripMenuItem1
        '
        Me.ObrotyZbiorczoToolStripMenuItem1.Name = "ObrotyZbiorczoToolStripMenuItem1"
        Me.ObrotyZbiorczoToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ObrotyZbiorczoToolStripMenuItem1.Text = "Obroty zbiorczo"
        '
        'WynikiZbiorczeToolStripMenuItem1
        '
        Me.WynikiZbiorczeToolStripMenuItem1.Name = "WynikiZbiorczeToolStripMenuItem1"
        Me.WynikiZbiorczeToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.WynikiZbiorczeToolStripMenuItem1.Text = "Wyniki zbiorczo"
        '
        'ZapasyToolStripMenuItem1
        '
        Me.ZapasyToolStripMenuItem1.Name = "ZapasyToolStripMenuItem1"
        Me.ZapasyToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ZapasyToolStripMenuItem1.Text = "Zapasy zbiorczo"
        '
        'WynikiProdukcjiToolStripMenuItem
        '
        Me.WynikiProdukcjiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WynikDzialalnosciToolStripMenuItem, Me.ObrotyZbiorczoToolStripMenuItem2, Me.WynikiZbiorczeToolStripMenuItem2, Me.ZapasyToolStripMenuItem2})
        Me.WynikiProdukcjiToolStripMenuItem.Name = "WynikiProdukcjiToolStripMenuItem"
        Me.WynikiProdukcjiToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.WynikiProdukcjiToolStripMenuItem.Text = "Wyniki produkcji"
        '
        'WynikDzialalnosciToolStripMenuItem
        '
        Me.WynikDzialalnosciToolStripMenuItem.Name = "WynikDzialalnosciToolStripMenuItem"
        Me.WynikDzialalnosciToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.WynikDzialalnosciToolStripMenuItem.Text = "Wynik działalności"
        '
        'ObrotyZbiorczoToolStripMenuItem2
        '
        Me.ObrotyZbiorczoToolStripMenuItem2.Name = "ObrotyZbiorczoToolStripMenuItem2"
        Me.ObrotyZbiorczoToolStripMenuItem2.Size = New System.Drawing.Size(179, 22)
        Me.ObrotyZbiorczoToolStripMenuItem2.Text = "Obroty zbiorczo"
        '
        'WynikiZbiorczeToolStripMenuItem2
        '
        Me.WynikiZbiorczeToolStripMenuItem2.Name = "WynikiZbiorczeToolStripMenuItem2"
        Me.WynikiZbiorczeToolStripMenuItem2.Size = New System.Drawing.Size(179, 22)
        Me.WynikiZbiorczeToolStripMenuItem2.Text = "Wyniki zbiorczo"
        '
        'ZapasyToolStripMenuItem2
        '
        Me.ZapasyToolStripMenuItem2.Name = "ZapasyToolStripMenuItem2"
        Me.ZapasyToolStripMenuItem2.Size = New System.Drawing.Size(179, 22)
        Me.ZapasyToolStripMenuItem2.Text = "Zapasy zbiorczo"
        '
        'WynikiHurtuToolStripMenuItem
        '
        Me.WynikiHurtuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WynikDzialalnosciToolStripMenuItem1, Me.ObrotyZbiorczoToolStripMenuItem3, Me.WynikiZbiorczeToolStripMenuItem3, Me.ZapasyToolStripMenuItem3})
        Me.WynikiHurtuToolStripMenuItem.Name = "WynikiHurtuToolStripMenuItem"
        Me.WynikiHurtuToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.WynikiHurtuToolStripMenuItem.Text = "Wyniki hurtu"
        '
        'WynikDzialalnosciToolStripMenuItem1
        '
        Me.WynikDzialalnosciToolStripMenuItem1.Name = "WynikDzialalnosciToolStripMenuItem1"
        Me.WynikDzialalnosciToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.WynikDzialalnosciToolStripMenuItem1.Text = "Wynik dzialalnosci"
        '
        'ObrotyZbiorczoToolStripMenuItem3
        '
        Me.ObrotyZbiorczoToolStripMenuItem3.Name = "ObrotyZbiorczoToolStripMenuItem3"
        Me.ObrotyZbiorczoToolStripMenuItem3.Size = New System.Drawing.Size(179, 22)
        Me.ObrotyZbiorczoToolStripMenuItem3.Text = "Obroty zbiorczo"
        '
        'WynikiZbiorczeToolStripMenuItem3
        '
        Me.WynikiZbiorczeToolStripMenuItem3.Name = "WynikiZbiorczeToolStripMenuItem3"
        Me.WynikiZbiorczeToolStripMenuItem3.Size = New System.Drawing.Size(179, 22)
        Me.WynikiZbiorczeToolStripMenuItem3.Text = "Wyniki zbiorczo"
        '
        'ZapasyToolStripMenuItem3
        '
        Me.ZapasyToolStripMenuItem3.Name = "ZapasyToolStripMenuItem3"
        Me.ZapasyToolStripMenuItem3.Size = New System.Drawing.Size(179, 22)
        Me.ZapasyToolStripMenuItem3.Text = "Zapasy zbiorczo"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(346, 6)
        '
        'SprawozdaniaPomocniczeToolStripMenuItem
        '
        Me.SprawozdaniaPomocniczeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sprawozdanie1ToolStripMenuItem, Me.Sprawozdanie2ToolStripMenuItem})
        Me.SprawozdaniaPomocniczeToolStripMenuItem.Name = "SprawozdaniaPomocniczeToolStripMenuItem"
        Me.SprawozdaniaPomocniczeToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.SprawozdaniaPomocniczeToolStripMenuItem.Text = "Sprawozdania pomocnicze"
        '
        'Sprawozdanie1ToolStripMenuItem
        '
        Me.Sprawozdanie1ToolStripMenuItem.Name = "Sprawozdanie1ToolStripMenuItem"
        Me.Sprawozdanie1ToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.Sprawozdanie1ToolStripMenuItem.Text = "Skrócony wynik finansowy"
        '
        'Sprawozdanie2ToolStripMenuItem
        '
        Me.Sprawozdanie2ToolStripMenuItem.Name = "Sprawozdanie2ToolStripMenuItem"
        Me.Sprawozdanie2ToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.Sprawozdanie2ToolStripMenuItem.Text = "Uniwersalny raport z podsumowaniami"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(346, 6)
        '
        'SerwerRaportowToolStripMenuItem
        '
        Me.SerwerRaportowToolStripMenuItem.Name = "SerwerRaportowToolStripMenuItem"
        Me.SerwerRaportowToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.SerwerRaportowToolStripMenuItem.Text = "Serwer raportów"
        '
        'RaportyLokalneToolStripMenuItem
        '
        Me.RaportyLokalneToolStripMenuItem.Name = "RaportyLokalneToolStripMenuItem"
        Me.RaportyLokalneToolStripMenuItem.Size = New System.Drawing.Size(349, 22)
        Me.RaportyLokalneToolStripMenuItem.Text = "Raporty lokalne"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeklaracjeToolStripMenuItem, Me.DefinicjeObliczeńToolStripMenuItem, Me.WwwedeklaracjegovplToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(91, 20)
        Me.ToolStripMenuItem1.Text = "E-Deklaracje"
        '
        'DeklaracjeToolStripMenuItem
        '
        Me.DeklaracjeToolStripMenuItem.Name = "DeklaracjeToolStripMenuItem"
        Me.DeklaracjeToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DeklaracjeToolStripMenuItem.Text = "Deklaracje"
        '
        'DefinicjeObliczeńToolStripMenuItem
        '
        Me.DefinicjeObliczeńToolStripMenuItem.Name = "DefinicjeObliczeńToolStripMenuItem"
        Me.DefinicjeObliczeńToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DefinicjeObliczeńToolStripMenuItem.Text = "Definicje obliczeń"
        '
        'WwwedeklaracjegovplToolStripMenuItem
        '
        Me.WwwedeklaracjegovplToolStripMenuItem.Name = "WwwedeklaracjegovplToolStripMenuItem"
        Me.WwwedeklaracjegovplToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.WwwedeklaracjegovplToolStripMenuItem.Text = "www.e-deklaracje.gov.pl"
        '
        'SzablonyKsiegowanToolStripMenuItem
        '
        Me.SzablonyKsiegowanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzablonyZakupuISprzdazyToolStripMenuItem, Me.SzablonyDokumentowKasowychToolStripMenuItem, Me.ToolStripSeparator11, Me.BazyDanychToolStripMenuItem, Me.AlgorytmyDekretowaniaPlacToolStripMenuItem, Me.AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem, Me.AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem})
        Me.SzablonyKsiegowanToolStripMenuItem.Name = "SzablonyKsiegowanToolStripMenuItem"
        Me.SzablonyKsiegowanToolStripMenuItem.Size = New System.Drawing.Size(135, 20)
        Me.SzablonyKsiegowanToolStripMenuItem.Text = "Szablony księgowań"
        '
        'SzablonyZakupuISprzdazyToolStripMenuItem
        '
        Me.SzablonyZakupuISprzdazyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoleceniaKsiegowaniaToolStripMenuItem, Me.ToolStripSeparator5, Me.MiejscaToolStripMenuItem, Me.OperacjeToolStripMenuItem, Me.WzorceKsiegowanToolStripMenuItem})
        Me.SzablonyZakupuISprzdazyToolStripMenuItem.Name = "SzablonyZakupuISprzdazyToolStripMenuItem"
        Me.SzablonyZakupuISprzdazyToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
        Me.SzablonyZakupuISprzdazyToolStripMenuItem.Text = "Szablony faktur zakupu i sprzedaży"
        '
        'PoleceniaKsiegowaniaToolStripMenuItem
        '
        Me.PoleceniaKsiegowaniaToolStripMenuItem.Name = "PoleceniaKsiegowaniaToolStripMenuItem"
        Me.PoleceniaKsiegowaniaToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PoleceniaKsiegowaniaToolStripMenuItem.Text = "Polecenia księgowania"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(202, 6)
        '
        'MiejscaToolStripMenuItem
        '
        Me.MiejscaToolStripMenuItem.Name = "MiejscaToolStripMenuItem"
        Me.MiejscaToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.MiejscaToolStripMenuItem.Text = "Miejsca"
        '
        'OperacjeToolStripMenuItem
        '
        Me.OperacjeToolStripMenuItem.Name = "OperacjeToolStripMenuItem"
        Me.OperacjeToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.OperacjeToolStripMenuItem.Text = "Operacje"
        '
        'WzorceKsiegowanToolStripMenuItem
        '
        Me.WzorceKsiegowanToolStripMenuItem.Name = "WzorceKsiegowanToolStripMenuItem"
        Me.WzorceKsiegowanToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.WzorceKsiegowanToolStripMenuItem.Text = "Wzorce księgowań"
        '
        'SzablonyDokumentowKasowychToolStripMenuItem
        '
        Me.SzablonyDokumentowKasowychToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoleceniaKsiegowaniaToolStripMenuItem2, Me.ToolStripSeparator16, Me.KasyToolStripMenuItem, Me.OperacjeToolStripMenuItem1, Me.WzorceKsiegowanToolStripMenuItem2})
        Me.SzablonyDokumentowKasowychToolStripMenuItem.Name = "SzablonyDokumentowKasowychToolStripMenuItem"
        Me.SzablonyDokumentowKasowychToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
        Me.SzablonyDokumentowKasowychToolStripMenuItem.Text = "Szablony dokumentów kasowych"
        '
        'PoleceniaKsiegowaniaToolStripMenuItem2
        '
        Me.PoleceniaKsiegowaniaToolStripMenuItem2.Name = "PoleceniaKsiegowaniaToolStripMenuItem2"
        Me.PoleceniaKsiegowaniaToolStripMenuItem2.Size = New System.Drawing.Size(205, 22)
        Me.PoleceniaKsiegowaniaToolStripMenuItem2.Text = "Polecenia księgowania"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(202, 6)
        '
        'KasyToolStripMenuItem
        '
        Me.KasyToolStripMenuItem.Name = "KasyToolStripMenuItem"
        Me.KasyToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.KasyToolStripMenuItem.Text = "Kasy"
        '
        'OperacjeToolStripMenuItem1
        '
        Me.OperacjeToolStripMenuItem1.Name = "OperacjeToolStripMenuItem1"
        Me.OperacjeToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.OperacjeToolStripMenuItem1.Text = "Operacje"
        '
        'WzorceKsiegowanToolStripMenuItem2
        '
        Me.WzorceKsiegowanToolStripMenuItem2.Name = "WzorceKsiegowanToolStripMenuItem2"
        Me.WzorceKsiegowanToolStripMenuItem2.Size = New System.Drawing.Size(205, 22)
        Me.WzorceKsiegowanToolStripMenuItem2.Text = "Wzorce księgowań"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(344, 6)
        '
        'BazyDanychToolStripMenuItem
        '
        Me.BazyDanychToolStripMenuItem.Name = "BazyDanychToolStripMenuItem"
        Me.BazyDanychToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
        Me.BazyDanychToolStripMenuItem.Text = "Bazy danych"
        '
        'AlgorytmyDekretowaniaPlacToolStripMenuItem
        '
        Me.AlgorytmyDekretowaniaPlacToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoleceniaKsiegowaniaToolStripMenuItem1, Me.ToolStripSeparator10, Me.KartyToolStripMenuItem, Me.WzorceKsiegowanToolStripMenuItem1})
        Me.AlgorytmyDekretowaniaPlacToolStripMenuItem.Name = "AlgorytmyDekretowaniaPlacToolStripMenuItem"
        Me.AlgorytmyDekretowaniaPlacToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
        Me.AlgorytmyDekretowaniaPlacToolStripMenuItem.Text = "Algorytmy dekretowania z programu Płace"
        '
        'PoleceniaKsiegowaniaToolStripMenuItem1
        '
        Me.PoleceniaKsiegowaniaToolStripMenuItem1.Name = "PoleceniaKsiegowaniaToolStripMenuItem1"
        Me.PoleceniaKsiegowaniaToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.PoleceniaKsiegowaniaToolStripMenuItem1.Text = "Polecenia księgowania"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(202, 6)
        '
        'KartyToolStripMenuItem
        '
        Me.KartyToolStripMenuItem.Name = "KartyToolStripMenuItem"
        Me.KartyToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.KartyToolStripMenuItem.Text = "Wypłaty"
        '
        'WzorceKsiegowanToolStripMenuItem1
        '
        Me.WzorceKsiegowanToolStripMenuItem1.Name = "WzorceKsiegowanToolStripMenuItem1"
        Me.WzorceKsiegowanToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.WzorceKsiegowanToolStripMenuItem1.Text = "Wzorce ksiegowań"
        '
        'AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem
        '
        Me.AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoleceniaKsiegowaniaToolStripMenuItem3, Me.ToolStripSeparator26, Me.KsiegiInwentarzoweToolStripMenuItem, Me.WzorceKsiegowanToolStripMenuItem3})
        Me.AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem.Name = "AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem"
        Me.AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
        Me.AlgorytmyDekretowaniaZProgramuWinSrtToolStripMenuItem.Text = "Algorytmy dekretowania z programu WinSrt"
        '
        'PoleceniaKsiegowaniaToolStripMenuItem3
        '
        Me.PoleceniaKsiegowaniaToolStripMenuItem3.Name = "PoleceniaKsiegowaniaToolStripMenuItem3"
        Me.PoleceniaKsiegowaniaToolStripMenuItem3.Size = New System.Drawing.Size(205, 22)
        Me.PoleceniaKsiegowaniaToolStripMenuItem3.Text = "Polecenia księgowania"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(202, 6)
        '
        'KsiegiInwentarzoweToolStripMenuItem
        '
        Me.KsiegiInwentarzoweToolStripMenuItem.Name = "KsiegiInwentarzoweToolStripMenuItem"
        Me.KsiegiInwentarzoweToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.KsiegiInwentarzoweToolStripMenuItem.Text = "Księgi inwentarzowe"
        '
        'WzorceKsiegowanToolStripMenuItem3
        '
        Me.WzorceKsiegowanToolStripMenuItem3.Name = "WzorceKsiegowanToolStripMenuItem3"
        Me.WzorceKsiegowanToolStripMenuItem3.Size = New System.Drawing.Size(205, 22)
        Me.WzorceKsiegowanToolStripMenuItem3.Text = "Wzorce ksiegowań"
        '
        'AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem
        '
        Me.AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem.Name = "AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem"
        Me.AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
        Me.AlgorytmyDekretowaniaZProgramuADDlaDOSToolStripMenuItem.Text = "Algorytmy dekretowania z programu AD dla DOS"
        '
        'Narzedzia
        '
        Me.Narzedzia.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupBazyDanychToolStripMenuItem, Me.DaneFirmyToolStripMenuItem, Me.KonfiguracjaToolStripMenuItem, Me.UprawnieniaToolStripMenuItem})
        Me.Narzedzia.Name = "Narzedzia"
        Me.Narzedzia.Size = New System.Drawing.Size(75, 20)
        Me.Narzedzia.Text = "Narzędzia"
        '
        'BackupBazyDanychToolStripMenuItem
        '
        Me.BackupBazyDanychToolStripMenuItem.Name = "BackupBazyDanychToolStripMenuItem"
        Me.BackupBazyDanychToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.BackupBazyDanychToolStripMenuItem.Text = "Backup bazy danych"
        '
        'DaneFirmyToolStripMenuItem
        '
        Me.DaneFirmyToolStripMenuItem.Name = "DaneFirmyToolStripMenuItem"
        Me.DaneFirmyToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.DaneFirmyToolStripMenuItem.Text = "Dane firmy"
        '
        'KonfiguracjaToolStripMenuItem
        '
        Me.KonfiguracjaToolStripMenuItem.Name = "KonfiguracjaToolStripMenuItem"
        Me.KonfiguracjaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.KonfiguracjaToolStripMenuItem.Text = "Konfiguracja"
        '
        'UprawnieniaToolStripMenuItem
        '
        Me.UprawnieniaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UzytkownicyToolStripMenuItem, Me.GrupyUprawnienToolStripMenuItem})
        Me.UprawnieniaToolStripMenuItem.Name = "UprawnieniaToolStripMenuItem"
        Me.UprawnieniaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.UprawnieniaToolStripMenuItem.Text = "Uprawnienia"
        '
        'UzytkownicyToolStripMenuItem
        '
        Me.UzytkownicyToolStripMenuItem.Name = "UzytkownicyToolStripMenuItem"
        Me.UzytkownicyToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.UzytkownicyToolStripMenuItem.Text = "Użytkownicy"
        '
        'GrupyUprawnienToolStripMenuItem
        '
        Me.GrupyUprawnienToolStripMenuItem.Name = "GrupyUprawnienToolStripMenuItem"
        Me.GrupyUprawnienToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.GrupyUprawnienToolStripMenuItem.Text = "Grupy uprawnien"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(49, 20)
        Me.WindowsMenu.Text = "&Okna"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CloseAllToolStripMenuItem.Text = "Zamknięcie okien"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(59, 20)
        Me.HelpMenu.Text = "&Pomoc"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ContentsToolStripMenuItem.Text = "Pomoc kontekstowa"
        Me.ContentsToolStripMenuItem.Visible = False
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.IndexToolStripMenuItem.Text = "Instrukcja obsługi"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(235, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.AboutToolStripMenuItem.Text = "O programie ..."
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.UndoToolStripMenuItem.Text = "Cofnij"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RedoToolStripMenuItem.Text = "Powtórz"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(217, 6)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(217, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SelectAllToolStripMenuItem.Text = "Zaznacz wszystko"
        '
        'ToolStrip
        '
        Me.ToolStrip.Enabled = False
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripSeparator25, Me.ToolStripButton1, Me.ToolStripButton9, Me.ToolStripButton8, Me.ToolStripButton7, Me.ToolStripSeparator24, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator17, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator2, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1035, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton2.Image = My.Resources.Resources.TableHS
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripButton2.Text = "Konta"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton1.Image = My.Resources.Resources.Book_openHS
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(90, 22)
        Me.ToolStripButton1.Text = "Dokumenty"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton9.Image = My.Resources.Resources.ActualSizeHS
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripButton9.Text = "Wyszukiwanie"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton8.Image = My.Resources.Resources.PageUpHS
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripButton8.Text = "Dekretowanie przyrostowe"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton7.Image = My.Resources.Resources.PageUpHS
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripButton7.Text = "Dekretowanie wyciągów"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton3.Image = My.Resources.Resources.ImportXMLHS
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripButton3.Text = "Rejestry zakupu"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton4.Image = My.Resources.Resources.ImportXMLHS
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripButton4.Text = "Rejestry sprzedaży"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton5.Image = My.Resources.Resources.CheckGrammarHS
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(164, 20)
        Me.ToolStripButton5.Text = "Transakcje nierozliczone"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton6.Image = My.Resources.Resources.ExpirationHS
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(126, 20)
        Me.ToolStripButton6.Text = "Faktury do zapłaty"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(65, 20)
        Me.HelpToolStripButton.Text = "Pomoc"
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 49)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(1035, 25)
        Me.Naglowek.TabIndex = 11
        '
        'Info
        '
        Me.Info.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Info.Location = New System.Drawing.Point(0, 428)
        Me.Info.Margin = New System.Windows.Forms.Padding(0)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(1035, 25)
        Me.Info.TabIndex = 9
        '
        'FormVelveZo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 453)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.Info)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "FormVelveZo"
        Me.Text = "FormVelveZo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
