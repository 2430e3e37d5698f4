Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TürklerHakkındaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkAdıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkKelimesininManasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkSoyuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerinAnayurduToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TarihteKurulmuş16TürkDevletiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BüyükHunİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BatıHunİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvrupaHunİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AkHunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GöktürkİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UygurDevletiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvarİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HazarİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KarahanlılarDevletiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GaznelilerDevletiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BüyükSelçukluİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HarezmşahlarİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AltınorduDevletiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BüyükTimurİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BabürİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanlıİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanlıTarihiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanlıBaşkentleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BursaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EdirneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İstanbulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanlıPadişahlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanGâziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrhanGâziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIMuradHüdavendigarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIBayezidYıldırımToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIMehmedÇelebiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIMuradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIMehmedFatihToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIBayezidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanISelimYavuzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanISüleymanKanuniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIISelimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIIMuradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIIMehmedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIAhmedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIMustafaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIOsmanGençToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIVMuradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanİbrahimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIVMehmedAvcıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIISüleymanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIAhmedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIMustafaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIIAhmedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIMahmudToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIIOsmanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIIMustafaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIAbdülhamidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIISelimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIVMustafaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIMahmudToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanAbdülmecidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanAbdülazizToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanVMuradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIIAbdülhamidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanVMehmedReşadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanVIMehmedVahdeddinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BüyükTürkŞahsiyetleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AbdülhakHamitTarhanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AbdülkadirMerâgiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AhmetAğaoğluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AhmetCevdetPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AhmetHamdiTanpınarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AhmetMithatEfendiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AhmetVefikPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AhmetYeseviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AkşemseddinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÂlemgirŞahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AliKuşçuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AliMacarReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AliŞirNevaiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlpTeginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlparslanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlparslanTürkeşToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÂşıkVeyselToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AttiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AydınReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BabürŞahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BâkiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BalamirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BarbarosHayrettinPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BayanKağanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaybarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BilgeKağanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BiruniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuminKağanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BurakReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BursalıTahirBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CelaleddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CemalReşitReyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CemşidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CezayirliGaziHasanPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CezeriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CezzarAhmetPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇakaBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇelebiMehmedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇiçiYabguToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DadaloğluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DedeKorkutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EkberŞahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmrullahEfendiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErtuğrulGâziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EvliyaÇelebiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FârâbîToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FatihSultanMehmedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FevziÇakmakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FuadKöprülüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FuzûlîToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GaziOsmanPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GazneliMahmurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GedikAhmetPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HacıArifBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HacıBayramVeliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HacıBektaşVeliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HakimSüleymanAtaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HalideEdipAdıvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HamdullahSuphiTanrıöverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HammâmîİsmailDedeEfendiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HezarfenAhmedÇelebiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HüseyinBaykaraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HüseyinNihalAtsızToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.harf1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.harf2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İbniKemalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İbniSinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İbrahimÇallıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İbrahimMüteferrikaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İlterişKutlugKağanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İnciliÇavuşToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İsmailGaspiralıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İsmetİnönüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İstemiKağanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KadızadeiRumiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KanûnîSultanSüleymanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KapağanKağanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KaracaoğlanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KaramanoğluMehmetBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KaramürselBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KaşgarlıMahmutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KatipÇelebiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KazımKarabekirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KemalReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KılıçUluçAliPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KılıçarslanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KocaYusufToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KöroğluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KültiginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KürşadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LevnîToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MahdumKuluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MehmedEsadYesâriEfendiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MehmedÂkifErsoyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MehToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MelikşahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MevlanâCeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MezamortaHüseyinPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MimarKemalettinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MimarSinanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MirzaFethAliAhundzadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MuhsinErtuğrulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MuratReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MustafaKemalAtatürkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MünirNurettinSelçukToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NaimaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NamıkKemalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NasîrüddinTûsîToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NasreddinHocaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NecipAsımBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NecipFazılKısakürekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NedimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NefiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NizamülmülkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OğuzHanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OktaySinanoğluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OruçReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanGâziToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanHamdiBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖmerSeyfettinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PiriReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PiyalePaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RâzîToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SabihaGökçenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalihReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SatukBuğraHanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelçukBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SeydiAliReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SokolluMehmetPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanİkinciAbdülhamidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanSencerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SüleymanÇelebiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SüleymanPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞahCihanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞekerAhmetPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞemseddinFenarîToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞemseddinSamiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞeyhEdebaliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞeyhGalipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞeyhHamdullahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞinasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TanburiCemilBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TevfikFikretToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TuğrulBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurgutReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UlubatlıHasanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UluğBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UmurBeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÜToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VeledÇelebiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VezirTonyukukToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YahyaKemalBayatlıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YaşarDoğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YavuzSultanSelimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YollugTiginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YunusEmreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YusufAkçuraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YusufHasHacibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZiyaGökalpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BüyükTürkEserleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GökMedreseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İshakpaşaSarayıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrhunKitaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelimiyeCamiiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanahmetCamiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TacMahalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TopkapıSarayıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeÇiniSanatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeHalıSanatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeHatSanatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeMinyatürSantıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeTezhipSanatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkMüziğiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkMüziğiTarihiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkMüziğiÇalgılarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BağlamaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KânunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KemanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KemençeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KopuzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KudümToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LâvtaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TanburToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MehterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkMutfağıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkMutfakKültürüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkKahvesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KebapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaklavaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LokumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkEdebiyatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModernTürkEdebiyatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkDestanlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlpErTungaDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AltayYaratılışDestanlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BozkurtDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErgenekonDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GöçDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KarcaBeyDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KöroğluDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManasDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeteDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OğuzKağanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SatukBuğraHanDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ŞuDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TüreyişDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YaratılışDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DedeKorkutHikayeleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GirişToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DirseHanOğluBoğaçHanDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalurKaznınToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KamPüreninToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KanglıKocaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KazılıkKocaOğluYigenekDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BasatınTepegözüÖldürdüğüDestanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BegilOğluEmreninDestanıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UşunKocaOğluSeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalurKazanEsirOlupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DışOğuzunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeBilimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeBilimToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BüyükTürkBilimadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AliKuşçuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BiruniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CemşîdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CezeriToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FârâbîToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HezarfenAhmedÇelebiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.İbniSinaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KadızadeiRumiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NasîrüddinTûsîToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OktaySinanoğluToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RâzîToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UluğBeyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NizamiyeMedreseleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnikiHayvanlıTürkTakvimiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeDenizcilikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkDenizcilikTarihiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BüyükTürkDenizcileriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AliMacarReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AydınReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BurakReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CezayirliGaziHasanPaşaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇakaBeyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KaramürselBeyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KemalReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KılıçUluçAliPaşaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MezamortaHüseyinPaşaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MuratReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OruçReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PîrîReisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PiyalePaşaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SalihReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SeydiAliReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TurgutReisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UmurBeyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BarbarosFransadaNamazKılarkenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CezayirdeTürkSevgisiHerYerdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DenizlerinHeybetliPaşasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EgeAdalarındaTürkEgemenliğiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HintSeferleriVePortekizinÇöküşüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerVeİslâmiyetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkEviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkHamamıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EskiTürkGelenekleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EskiTürklerdeTanrıİnancıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeBayrakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeAskerlikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerdeOkçulukToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NevruzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GüreşSporuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KaragözİleHacivatOyunuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NasreddinHocaFıkralarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CiritOyunuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KılıçKalkanOyunuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KımızToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MustafaKemalATATÜRKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünKronolojikHayatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünİlkeleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünGençliğeHitabesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünTürklükÜzerineSözleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünBüyükNutkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Atatürkün10YılNutkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünBursaNutkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünBalıkesirHutbesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünBüyüklükTanımıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkünTürkTanımıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkVeBozkurtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtatürkVeTürkDünyasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇaresizsenÇareSensinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖzelİncelemelerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkDünyasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkTarihininÖnemliOlaylarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KavimlerGöçüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TalasSavaşıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MalazgirtMeydanSavaşıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İstanbulunFethiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇanakkaleSavaşıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkTarihTeziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkçülüğünEsaslarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkTarihindeGöçHareketleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KurtuluşSavaşıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MohaçMeydanSavaşıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrhunYazısıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrhunKitâbelerindeYazılanlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BilgeKağanKitâbesindeYazılanlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KültiginKitâbesindeYazılanlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkKültürüVeTarihindeAtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkKültürüVeTarihindeBozkurtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TarihiAdımlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İtalyaSeferiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlmanyaSeferiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DonVolgaProjesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkTarihiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GururYokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KınalıHasanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KırBuOklarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SözüneSadıkOlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TatungFuZaferiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlparslanınDuasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YavuzunZerafetiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkGibiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KanunininMektubuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SanaEmrediyorumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanGâzininMirasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BizSeniUyanıkBilirdikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsmanGâzininVasiyetiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkiyeninBMyeGirişiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BenFatihAyağaKalkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SultanIMuradınDuasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FatihveKazıklıVoyvodaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SenSelimiNeZannettinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KararVerebilmeYeteneğiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BirTürkDünyayaBedeldirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SeniKanunaŞikayetEderizToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuDevletÖyleBirDevlettirKiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KaralarTükendiSuyaSürdükAtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MekkeveMedineninHizmetçisiyimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KampusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KutadguBiligdeTöreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManasDestanınınİncelenmesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerEkstraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AltınElbiseliAdamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SatrançOynayanTürkOtomatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürkPiramitleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerVeEtrüsklerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.MasaüstüResimleriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HakkındaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürklerHakkındaToolStripMenuItem, Me.TarihteKurulmuş16TürkDevletiToolStripMenuItem, Me.BüyükTürkŞahsiyetleriToolStripMenuItem, Me.TürklToolStripMenuItem, Me.MustafaKemalATATÜRKToolStripMenuItem, Me.ÖzelİncelemelerToolStripMenuItem, Me.TürklerEkstraToolStripMenuItem, Me.HakkındaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TürklerHakkındaToolStripMenuItem
        '
        Me.TürklerHakkındaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürkAdıToolStripMenuItem, Me.TürkKelimesininManasıToolStripMenuItem, Me.TürkSoyuToolStripMenuItem, Me.TürklerinAnayurduToolStripMenuItem})
        Me.TürklerHakkındaToolStripMenuItem.Name = "TürklerHakkındaToolStripMenuItem"
        Me.TürklerHakkındaToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.TürklerHakkındaToolStripMenuItem.Text = "Türkler Hakkında"
        '
        'TürkAdıToolStripMenuItem
        '
        Me.TürkAdıToolStripMenuItem.Name = "TürkAdıToolStripMenuItem"
        Me.TürkAdıToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.TürkAdıToolStripMenuItem.Text = "Türk Adı"
        '
        'TürkKelimesininManasıToolStripMenuItem
        '
        Me.TürkKelimesininManasıToolStripMenuItem.Name = "TürkKelimesininManasıToolStripMenuItem"
        Me.TürkKelimesininManasıToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.TürkKelimesininManasıToolStripMenuItem.Text = "Türk Kelimesinin Anlamı"
        '
        'TürkSoyuToolStripMenuItem
        '
        Me.TürkSoyuToolStripMenuItem.Name = "TürkSoyuToolStripMenuItem"
        Me.TürkSoyuToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.TürkSoyuToolStripMenuItem.Text = "Türk Soyu"
        '
        'TürklerinAnayurduToolStripMenuItem
        '
        Me.TürklerinAnayurduToolStripMenuItem.Name = "TürklerinAnayurduToolStripMenuItem"
        Me.TürklerinAnayurduToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.TürklerinAnayurduToolStripMenuItem.Text = "Türklerin Anayurdu"
        '
        'TarihteKurulmuş16TürkDevletiToolStripMenuItem
        '
        Me.TarihteKurulmuş16TürkDevletiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BüyükHunİmparatorluğuToolStripMenuItem, Me.BatıHunİmparatorluğuToolStripMenuItem, Me.AvrupaHunİmparatorluğuToolStripMenuItem, Me.AkHunToolStripMenuItem, Me.GöktürkİmparatorluğuToolStripMenuItem, Me.UygurDevletiToolStripMenuItem, Me.AvarİmparatorluğuToolStripMenuItem, Me.HazarİmparatorluğuToolStripMenuItem, Me.KarahanlılarDevletiToolStripMenuItem, Me.GaznelilerDevletiToolStripMenuItem, Me.BüyükSelçukluİmparatorluğuToolStripMenuItem, Me.HarezmşahlarİmparatorluğuToolStripMenuItem, Me.AltınorduDevletiToolStripMenuItem, Me.BüyükTimurİmparatorluğuToolStripMenuItem, Me.BabürİmparatorluğuToolStripMenuItem, Me.OsmanlıİmparatorluğuToolStripMenuItem})
        Me.TarihteKurulmuş16TürkDevletiToolStripMenuItem.Name = "TarihteKurulmuş16TürkDevletiToolStripMenuItem"
        Me.TarihteKurulmuş16TürkDevletiToolStripMenuItem.Size = New System.Drawing.Size(174, 20)
        Me.TarihteKurulmuş16TürkDevletiToolStripMenuItem.Text = "Tarihte Kurulmuş 16 Türk Devleti"
        '
        'BüyükHunİmparatorluğuToolStripMenuItem
        '
        Me.BüyükHunİmparatorluğuToolStripMenuItem.Name = "BüyükHunİmparatorluğuToolStripMenuItem"
        Me.BüyükHunİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BüyükHunİmparatorluğuToolStripMenuItem.Text = "Büyük Hun İmparatorluğu"
        '
        'BatıHunİmparatorluğuToolStripMenuItem
        '
        Me.BatıHunİmparatorluğuToolStripMenuItem.Name = "BatıHunİmparatorluğuToolStripMenuItem"
        Me.BatıHunİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BatıHunİmparatorluğuToolStripMenuItem.Text = "Batı Hun İmparatorluğu"
        '
        'AvrupaHunİmparatorluğuToolStripMenuItem
        '
        Me.AvrupaHunİmparatorluğuToolStripMenuItem.Name = "AvrupaHunİmparatorluğuToolStripMenuItem"
        Me.AvrupaHunİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AvrupaHunİmparatorluğuToolStripMenuItem.Text = "Avrupa Hun İmparatorluğu"
        '
        'AkHunToolStripMenuItem
        '
        Me.AkHunToolStripMenuItem.Name = "AkHunToolStripMenuItem"
        Me.AkHunToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AkHunToolStripMenuItem.Text = "Ak Hun İmparatorluğu"
        '
        'GöktürkİmparatorluğuToolStripMenuItem
        '
        Me.GöktürkİmparatorluğuToolStripMenuItem.Name = "GöktürkİmparatorluğuToolStripMenuItem"
        Me.GöktürkİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.GöktürkİmparatorluğuToolStripMenuItem.Text = "Göktürk İmparatorluğu"
        '
        'UygurDevletiToolStripMenuItem
        '
        Me.UygurDevletiToolStripMenuItem.Name = "UygurDevletiToolStripMenuItem"
        Me.UygurDevletiToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UygurDevletiToolStripMenuItem.Text = "Uygur Devleti"
        '
        'AvarİmparatorluğuToolStripMenuItem
        '
        Me.AvarİmparatorluğuToolStripMenuItem.Name = "AvarİmparatorluğuToolStripMenuItem"
        Me.AvarİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AvarİmparatorluğuToolStripMenuItem.Text = "Avar İmparatorluğu"
        '
        'HazarİmparatorluğuToolStripMenuItem
        '
        Me.HazarİmparatorluğuToolStripMenuItem.Name = "HazarİmparatorluğuToolStripMenuItem"
        Me.HazarİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.HazarİmparatorluğuToolStripMenuItem.Text = "Hazar İmparatorluğu"
        '
        'KarahanlılarDevletiToolStripMenuItem
        '
        Me.KarahanlılarDevletiToolStripMenuItem.Name = "KarahanlılarDevletiToolStripMenuItem"
        Me.KarahanlılarDevletiToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.KarahanlılarDevletiToolStripMenuItem.Text = "Karahanlılar Devleti"
        '
        'GaznelilerDevletiToolStripMenuItem
        '
        Me.GaznelilerDevletiToolStripMenuItem.Name = "GaznelilerDevletiToolStripMenuItem"
        Me.GaznelilerDevletiToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.GaznelilerDevletiToolStripMenuItem.Text = "Gazneliler Devleti"
        '
        'BüyükSelçukluİmparatorluğuToolStripMenuItem
        '
        Me.BüyükSelçukluİmparatorluğuToolStripMenuItem.Name = "BüyükSelçukluİmparatorluğuToolStripMenuItem"
        Me.BüyükSelçukluİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BüyükSelçukluİmparatorluğuToolStripMenuItem.Text = "Büyük Selçuklu İmparatorluğu"
        '
        'HarezmşahlarİmparatorluğuToolStripMenuItem
        '
        Me.HarezmşahlarİmparatorluğuToolStripMenuItem.Name = "HarezmşahlarİmparatorluğuToolStripMenuItem"
        Me.HarezmşahlarİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.HarezmşahlarİmparatorluğuToolStripMenuItem.Text = "Harezmşahlar Devleti"
        '
        'AltınorduDevletiToolStripMenuItem
        '
        Me.AltınorduDevletiToolStripMenuItem.Name = "AltınorduDevletiToolStripMenuItem"
        Me.AltınorduDevletiToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AltınorduDevletiToolStripMenuItem.Text = "Altınordu Devleti"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
