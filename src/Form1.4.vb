Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        '
        'DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem
        '
        Me.DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem.Text = "Duha Koca Oğlu Deli Dumrul Destanı"
        '
        'KanglıKocaToolStripMenuItem
        '
        Me.KanglıKocaToolStripMenuItem.Name = "KanglıKocaToolStripMenuItem"
        Me.KanglıKocaToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.KanglıKocaToolStripMenuItem.Text = "Kanglı Koca Oğlu Kan Turalı Destanı"
        '
        'KazılıkKocaOğluYigenekDestanıToolStripMenuItem
        '
        Me.KazılıkKocaOğluYigenekDestanıToolStripMenuItem.Name = "KazılıkKocaOğluYigenekDestanıToolStripMenuItem"
        Me.KazılıkKocaOğluYigenekDestanıToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.KazılıkKocaOğluYigenekDestanıToolStripMenuItem.Text = "Kazılık Koca Oğlu Yigenek Destanı"
        '
        'BasatınTepegözüÖldürdüğüDestanToolStripMenuItem
        '
        Me.BasatınTepegözüÖldürdüğüDestanToolStripMenuItem.Name = "BasatınTepegözüÖldürdüğüDestanToolStripMenuItem"
        Me.BasatınTepegözüÖldürdüğüDestanToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.BasatınTepegözüÖldürdüğüDestanToolStripMenuItem.Text = "Basat'ın Tepegöz'ü Öldürdüğü Destan"
        '
        'BegilOğluEmreninDestanıToolStripMenuItem
        '
        Me.BegilOğluEmreninDestanıToolStripMenuItem.Name = "BegilOğluEmreninDestanıToolStripMenuItem"
        Me.BegilOğluEmreninDestanıToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.BegilOğluEmreninDestanıToolStripMenuItem.Text = "Begil Oğlu Emren'in Destanı"
        '
        'UşunKocaOğluSeToolStripMenuItem
        '
        Me.UşunKocaOğluSeToolStripMenuItem.Name = "UşunKocaOğluSeToolStripMenuItem"
        Me.UşunKocaOğluSeToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.UşunKocaOğluSeToolStripMenuItem.Text = "Uşun Koca Oğlu Seğrek Destanı"
        '
        'SalurKazanEsirOlupToolStripMenuItem
        '
        Me.SalurKazanEsirOlupToolStripMenuItem.Name = "SalurKazanEsirOlupToolStripMenuItem"
        Me.SalurKazanEsirOlupToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.SalurKazanEsirOlupToolStripMenuItem.Text = "Salur Kazan Esir Olup Oğlu Uruz'un Çıkardığı Destan"
        '
        'DışOğuzunToolStripMenuItem
        '
        Me.DışOğuzunToolStripMenuItem.Name = "DışOğuzunToolStripMenuItem"
        Me.DışOğuzunToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.DışOğuzunToolStripMenuItem.Text = "Dış Oğuz'un İç Oğuz'a Âsi Olup Beyrek'in Öldüğü Destan"
        '
        'TürklerdeBilimToolStripMenuItem
        '
        Me.TürklerdeBilimToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürklerdeBilimToolStripMenuItem1, Me.BüyükTürkBilimadToolStripMenuItem, Me.NizamiyeMedreseleriToolStripMenuItem, Me.OnikiHayvanlıTürkTakvimiToolStripMenuItem1})
        Me.TürklerdeBilimToolStripMenuItem.Name = "TürklerdeBilimToolStripMenuItem"
        Me.TürklerdeBilimToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürklerdeBilimToolStripMenuItem.Text = "Türklerde Bilim"
        '
        'TürklerdeBilimToolStripMenuItem1
        '
        Me.TürklerdeBilimToolStripMenuItem1.Name = "TürklerdeBilimToolStripMenuItem1"
        Me.TürklerdeBilimToolStripMenuItem1.Size = New System.Drawing.Size(214, 22)
        Me.TürklerdeBilimToolStripMenuItem1.Text = "Türklerde Bilim"
        '
        'BüyükTürkBilimadToolStripMenuItem
        '
        Me.BüyükTürkBilimadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AliKuşçuToolStripMenuItem1, Me.BiruniToolStripMenuItem1, Me.CemşîdToolStripMenuItem, Me.CezeriToolStripMenuItem1, Me.FârâbîToolStripMenuItem1, Me.HezarfenAhmedÇelebiToolStripMenuItem1, Me.İbniSinaToolStripMenuItem1, Me.KadızadeiRumiToolStripMenuItem1, Me.NasîrüddinTûsîToolStripMenuItem1, Me.OktaySinanoğluToolStripMenuItem1, Me.RâzîToolStripMenuItem1, Me.UluğBeyToolStripMenuItem1})
        Me.BüyükTürkBilimadToolStripMenuItem.Name = "BüyükTürkBilimadToolStripMenuItem"
        Me.BüyükTürkBilimadToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.BüyükTürkBilimadToolStripMenuItem.Text = "Büyük Türk Bilim Adamları"
        '
        'AliKuşçuToolStripMenuItem1
        '
        Me.AliKuşçuToolStripMenuItem1.Name = "AliKuşçuToolStripMenuItem1"
        Me.AliKuşçuToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.AliKuşçuToolStripMenuItem1.Text = "Ali Kuşçu"
        '
        'BiruniToolStripMenuItem1
        '
        Me.BiruniToolStripMenuItem1.Name = "BiruniToolStripMenuItem1"
        Me.BiruniToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.BiruniToolStripMenuItem1.Text = "Biruni"
        '
        'CemşîdToolStripMenuItem
        '
        Me.CemşîdToolStripMenuItem.Name = "CemşîdToolStripMenuItem"
        Me.CemşîdToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CemşîdToolStripMenuItem.Text = "Cemşîd"
        '
        'CezeriToolStripMenuItem1
        '
        Me.CezeriToolStripMenuItem1.Name = "CezeriToolStripMenuItem1"
        Me.CezeriToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.CezeriToolStripMenuItem1.Text = "Cezeri"
        '
        'FârâbîToolStripMenuItem1
        '
        Me.FârâbîToolStripMenuItem1.Name = "FârâbîToolStripMenuItem1"
        Me.FârâbîToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.FârâbîToolStripMenuItem1.Text = "Fârâbî"
        '
        'HezarfenAhmedÇelebiToolStripMenuItem1
        '
        Me.HezarfenAhmedÇelebiToolStripMenuItem1.Name = "HezarfenAhmedÇelebiToolStripMenuItem1"
        Me.HezarfenAhmedÇelebiToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.HezarfenAhmedÇelebiToolStripMenuItem1.Text = "Hezarfen Ahmed Çelebi"
        '
        'İbniSinaToolStripMenuItem1
        '
        Me.İbniSinaToolStripMenuItem1.Name = "İbniSinaToolStripMenuItem1"
        Me.İbniSinaToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.İbniSinaToolStripMenuItem1.Text = "İbn-î Sinâ"
        '
        'KadızadeiRumiToolStripMenuItem1
        '
        Me.KadızadeiRumiToolStripMenuItem1.Name = "KadızadeiRumiToolStripMenuItem1"
        Me.KadızadeiRumiToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.KadızadeiRumiToolStripMenuItem1.Text = "Kadızadei Rumi"
        '
        'NasîrüddinTûsîToolStripMenuItem1
        '
        Me.NasîrüddinTûsîToolStripMenuItem1.Name = "NasîrüddinTûsîToolStripMenuItem1"
        Me.NasîrüddinTûsîToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.NasîrüddinTûsîToolStripMenuItem1.Text = "Nasîrüddin Tûsî"
        '
        'OktaySinanoğluToolStripMenuItem1
        '
        Me.OktaySinanoğluToolStripMenuItem1.Name = "OktaySinanoğluToolStripMenuItem1"
        Me.OktaySinanoğluToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.OktaySinanoğluToolStripMenuItem1.Text = "Oktay Sinanoğlu"
        '
        'RâzîToolStripMenuItem1
        '
        Me.RâzîToolStripMenuItem1.Name = "RâzîToolStripMenuItem1"
        Me.RâzîToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.RâzîToolStripMenuItem1.Text = "Râzî"
        '
        'UluğBeyToolStripMenuItem1
        '
        Me.UluğBeyToolStripMenuItem1.Name = "UluğBeyToolStripMenuItem1"
        Me.UluğBeyToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.UluğBeyToolStripMenuItem1.Text = "Uluğ Bey"
        '
        'NizamiyeMedreseleriToolStripMenuItem
        '
        Me.NizamiyeMedreseleriToolStripMenuItem.Name = "NizamiyeMedreseleriToolStripMenuItem"
        Me.NizamiyeMedreseleriToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.NizamiyeMedreseleriToolStripMenuItem.Text = "Nizamiye Medreseleri"
        '
        'OnikiHayvanlıTürkTakvimiToolStripMenuItem1
        '
        Me.OnikiHayvanlıTürkTakvimiToolStripMenuItem1.Name = "OnikiHayvanlıTürkTakvimiToolStripMenuItem1"
        Me.OnikiHayvanlıTürkTakvimiToolStripMenuItem1.Size = New System.Drawing.Size(214, 22)
        Me.OnikiHayvanlıTürkTakvimiToolStripMenuItem1.Text = "Oniki Hayvanlı Türk Takvimi"
        '
        'TürklerdeDenizcilikToolStripMenuItem
        '
        Me.TürklerdeDenizcilikToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürkDenizcilikTarihiToolStripMenuItem, Me.BüyükTürkDenizcileriToolStripMenuItem, Me.TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem, Me.TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem})
        Me.TürklerdeDenizcilikToolStripMenuItem.Name = "TürklerdeDenizcilikToolStripMenuItem"
        Me.TürklerdeDenizcilikToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürklerdeDenizcilikToolStripMenuItem.Text = "Türklerde Denizcilik"
        '
        'TürkDenizcilikTarihiToolStripMenuItem
        '
        Me.TürkDenizcilikTarihiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem, Me.OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem, Me.YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem, Me.TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem})
        Me.TürkDenizcilikTarihiToolStripMenuItem.Name = "TürkDenizcilikTarihiToolStripMenuItem"
        Me.TürkDenizcilikTarihiToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.TürkDenizcilikTarihiToolStripMenuItem.Text = "Türk Denizcilik Tarihi"
        '
        'AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem
        '
        Me.AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem.Name = "AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem"
        Me.AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem.Text = "Anadolu Beylikleri'nde Denizcilik ve İlk Türk Donanması"
        '
        'OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem
        '
        Me.OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem.Name = "OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem"
        Me.OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem.Text = "Osmanlı Denizciliği'nin Kuruluş ve Gelişimi"
        '
        'YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem
        '
        Me.YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem.Name = "YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem"
        Me.YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem.Text = "16.Yüzyıl Türk Denizciliği ve Bir Deniz İmparatorluğu"
        '
        'TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem
        '
        Me.TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem.Name = "TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem"
        Me.TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem.Text = "Türk Korsan Gemileri'nin Akdeniz ve Atlantik'teki Faaliyetleri"
        '
        'BüyükTürkDenizcileriToolStripMenuItem
        '
        Me.BüyükTürkDenizcileriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AliMacarReisToolStripMenuItem1, Me.AydınReisToolStripMenuItem1, Me.BurakReisToolStripMenuItem1, Me.CezayirliGaziHasanPaşaToolStripMenuItem1, Me.ÇakaBeyToolStripMenuItem1, Me.KaramürselBeyToolStripMenuItem1, Me.KemalReisToolStripMenuItem1, Me.KılıçUluçAliPaşaToolStripMenuItem1, Me.MezamortaHüseyinPaşaToolStripMenuItem1, Me.MuratReisToolStripMenuItem1, Me.OruçReisToolStripMenuItem1, Me.PîrîReisToolStripMenuItem, Me.PiyalePaşaToolStripMenuItem1, Me.SalihReisToolStripMenuItem1, Me.SeydiAliReisToolStripMenuItem1, Me.TurgutReisToolStripMenuItem1, Me.UmurBeyToolStripMenuItem1})
        Me.BüyükTürkDenizcileriToolStripMenuItem.Name = "BüyükTürkDenizcileriToolStripMenuItem"
        Me.BüyükTürkDenizcileriToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.BüyükTürkDenizcileriToolStripMenuItem.Text = "Büyük Türk Denizcileri"
        '
        'AliMacarReisToolStripMenuItem1
        '
        Me.AliMacarReisToolStripMenuItem1.Name = "AliMacarReisToolStripMenuItem1"
        Me.AliMacarReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.AliMacarReisToolStripMenuItem1.Text = "Ali Macar Reis"
        '
        'AydınReisToolStripMenuItem1
        '
        Me.AydınReisToolStripMenuItem1.Name = "AydınReisToolStripMenuItem1"
        Me.AydınReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.AydınReisToolStripMenuItem1.Text = "Aydın Reis"
        '
        'BurakReisToolStripMenuItem1
        '
        Me.BurakReisToolStripMenuItem1.Name = "BurakReisToolStripMenuItem1"
        Me.BurakReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.BurakReisToolStripMenuItem1.Text = "Burak Reis"
        '
        'CezayirliGaziHasanPaşaToolStripMenuItem1
        '
        Me.CezayirliGaziHasanPaşaToolStripMenuItem1.Name = "CezayirliGaziHasanPaşaToolStripMenuItem1"
        Me.CezayirliGaziHasanPaşaToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.CezayirliGaziHasanPaşaToolStripMenuItem1.Text = "Cezayirli Gazi Hasan Paşa"
        '
        'ÇakaBeyToolStripMenuItem1
        '
        Me.ÇakaBeyToolStripMenuItem1.Name = "ÇakaBeyToolStripMenuItem1"
        Me.ÇakaBeyToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.ÇakaBeyToolStripMenuItem1.Text = "Çaka Bey"
        '
        'KaramürselBeyToolStripMenuItem1
        '
        Me.KaramürselBeyToolStripMenuItem1.Name = "KaramürselBeyToolStripMenuItem1"
        Me.KaramürselBeyToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.KaramürselBeyToolStripMenuItem1.Text = "Karamürsel Bey"
        '
        'KemalReisToolStripMenuItem1
        '
        Me.KemalReisToolStripMenuItem1.Name = "KemalReisToolStripMenuItem1"
        Me.KemalReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.KemalReisToolStripMenuItem1.Text = "Kemal Reis"
        '
        'KılıçUluçAliPaşaToolStripMenuItem1
        '
        Me.KılıçUluçAliPaşaToolStripMenuItem1.Name = "KılıçUluçAliPaşaToolStripMenuItem1"
        Me.KılıçUluçAliPaşaToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.KılıçUluçAliPaşaToolStripMenuItem1.Text = "Kılıç (Uluç) Ali Paşa"
        '
        'MezamortaHüseyinPaşaToolStripMenuItem1
        '
        Me.MezamortaHüseyinPaşaToolStripMenuItem1.Name = "MezamortaHüseyinPaşaToolStripMenuItem1"
        Me.MezamortaHüseyinPaşaToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.MezamortaHüseyinPaşaToolStripMenuItem1.Text = "Mezamorta Hüseyin Paşa"
        '
        'MuratReisToolStripMenuItem1
        '
        Me.MuratReisToolStripMenuItem1.Name = "MuratReisToolStripMenuItem1"
        Me.MuratReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.MuratReisToolStripMenuItem1.Text = "Murat Reis"
        '
        'OruçReisToolStripMenuItem1
        '
        Me.OruçReisToolStripMenuItem1.Name = "OruçReisToolStripMenuItem1"
        Me.OruçReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.OruçReisToolStripMenuItem1.Text = "Oruç Reis"
        '
        'PîrîReisToolStripMenuItem
        '
        Me.PîrîReisToolStripMenuItem.Name = "PîrîReisToolStripMenuItem"
        Me.PîrîReisToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.PîrîReisToolStripMenuItem.Text = "Pîr-î Reis"
        '
        'PiyalePaşaToolStripMenuItem1
        '
        Me.PiyalePaşaToolStripMenuItem1.Name = "PiyalePaşaToolStripMenuItem1"
        Me.PiyalePaşaToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.PiyalePaşaToolStripMenuItem1.Text = "Piyale Paşa"
        '
        'SalihReisToolStripMenuItem1
        '
        Me.SalihReisToolStripMenuItem1.Name = "SalihReisToolStripMenuItem1"
        Me.SalihReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.SalihReisToolStripMenuItem1.Text = "Salih Reis"
        '
        'SeydiAliReisToolStripMenuItem1
        '
        Me.SeydiAliReisToolStripMenuItem1.Name = "SeydiAliReisToolStripMenuItem1"
        Me.SeydiAliReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.SeydiAliReisToolStripMenuItem1.Text = "Seydi Ali Reis"
        '
        'TurgutReisToolStripMenuItem1
        '
        Me.TurgutReisToolStripMenuItem1.Name = "TurgutReisToolStripMenuItem1"
        Me.TurgutReisToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.TurgutReisToolStripMenuItem1.Text = "Turgut Reis"
        '
        'UmurBeyToolStripMenuItem1
        '
        Me.UmurBeyToolStripMenuItem1.Name = "UmurBeyToolStripMenuItem1"
        Me.UmurBeyToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.UmurBeyToolStripMenuItem1.Text = "Umur Bey"
        '
        'TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem
        '
        Me.TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem.Name = "TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem"
        Me.TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem.Text = "Türk Denizcilerinin Kullandıkları Gemi Çeşitleri"
        '
        'TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem
        '
        Me.TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem, Me.AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem, Me.AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem, Me.BarbarosFransadaNamazKılarkenToolStripMenuItem, Me.CezayirdeTürkSevgisiHerYerdeToolStripMenuItem, Me.CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem, Me.DenizlerinHeybetliPaşasıToolStripMenuItem, Me.DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem, Me.EgeAdalarındaTürkEgemenliğiToolStripMenuItem, Me.GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem, Me.HintSeferleriVePortekizinÇöküşüToolStripMenuItem, Me.İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem, Me.İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem, Me.İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem, Me.İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem, Me.İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem, Me.LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem, Me.TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem})
        Me.TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem.Name = "TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem"
        Me.TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem.Text = "Türk Denizcilik Tarihinden Yaşanmış Olaylar"
        '
        'ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem
        '
        Me.ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem.Name = "ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem"
        Me.ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem.Text = "ABD'yi Dize Getiren İlk Büyük Kuvvet"
        '
        'AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem
        '
        Me.AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem.Name = "AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem"
        Me.AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem.Text = "Açe'de Hutbeler Osmanlı Halifeleri Adına Okunuyor"
        '
        'AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem
        '
        Me.AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem.Name = "AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem"
        Me.AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem.Text = "Atlas Okyanusu'nda Bir Türk Ülkesi"
        '
        'BarbarosFransadaNamazKılarkenToolStripMenuItem
        '
        Me.BarbarosFransadaNamazKılarkenToolStripMenuItem.Name = "BarbarosFransadaNamazKılarkenToolStripMenuItem"
        Me.BarbarosFransadaNamazKılarkenToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.BarbarosFransadaNamazKılarkenToolStripMenuItem.Text = "Barbaros Fransa’da Namaz Kılarken"
        '
        'CezayirdeTürkSevgisiHerYerdeToolStripMenuItem
        '
        Me.CezayirdeTürkSevgisiHerYerdeToolStripMenuItem.Name = "CezayirdeTürkSevgisiHerYerdeToolStripMenuItem"
        Me.CezayirdeTürkSevgisiHerYerdeToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.CezayirdeTürkSevgisiHerYerdeToolStripMenuItem.Text = "Cezayir'de Türk Sevgisi Her Yerde"
        '
        'CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem
        '
        Me.CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem.Name = "CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem"
        Me.CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem.Text = "Cezayir'in Osmanlı'ya Katılım Talep Ettiği Mektup"
        '
        'DenizlerinHeybetliPaşasıToolStripMenuItem
        '
        Me.DenizlerinHeybetliPaşasıToolStripMenuItem.Name = "DenizlerinHeybetliPaşasıToolStripMenuItem"
        Me.DenizlerinHeybetliPaşasıToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.DenizlerinHeybetliPaşasıToolStripMenuItem.Text = "Denizlerin Heybetli Paşası"
        '
        'DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem
        '
        Me.DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem.Name = "DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem"
        Me.DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem.Text = "Dünya'nın En Büyük Donanması Donanma-yı Hümâyûn"
        '
        'EgeAdalarındaTürkEgemenliğiToolStripMenuItem
        '
        Me.EgeAdalarındaTürkEgemenliğiToolStripMenuItem.Name = "EgeAdalarındaTürkEgemenliğiToolStripMenuItem"
        Me.EgeAdalarındaTürkEgemenliğiToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.EgeAdalarındaTürkEgemenliğiToolStripMenuItem.Text = "Ege Adalarında Türk Egemenliği"
        '
        'GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem
        '
        Me.GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem.Name = "GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem"
        Me.GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem.Text = "Göğsünde Ay Yıldızlı Osmanlı Nişanı Taşıyan Ünlü İngiliz Amiral"
        '
        'HintSeferleriVePortekizinÇöküşüToolStripMenuItem
        '
        Me.HintSeferleriVePortekizinÇöküşüToolStripMenuItem.Name = "HintSeferleriVePortekizinÇöküşüToolStripMenuItem"
        Me.HintSeferleriVePortekizinÇöküşüToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.HintSeferleriVePortekizinÇöküşüToolStripMenuItem.Text = "Hint Seferleri ve Portekiz'in Çöküşü"
        '
        'İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem
        '
        Me.İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem.Name = "İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem"
        Me.İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem.Text = "İngiltere'nin S.O.S. Çağrısına Donanma-yı Hümâyûn'la Cevap"
        '
        'İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem
        '
        Me.İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem.Name = "İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem"
        Me.İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem.Text = "İrlandalılar'ın Osmanlılara Teşekkürü"
        '
        'İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem
        '
        Me.İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem.Name = "İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem"
        Me.İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem.Text = "İspanyol Futbol Takımı Deportivo ve Barbaros Hayrettin Paşa"
        '
        'İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem
        '
        Me.İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem.Name = "İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem"
        Me.İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem.Text = "İspanyol Topcubaşı'yı Topa Koydurup Denize Attırdı"
        '
        'İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem
        '
        Me.İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem.Name = "İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem"
        Me.İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem.Text = "İzlanda ve Atlantik'te Türk Korsanları"
        '
        'LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem
        '
        Me.LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem.Name = "LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem"
        Me.LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem.Text = "Lahey'de Yavuz Portresi, Barbaros Büstü"
        '
        'TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem
        '
        Me.TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem.Name = "TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem"
        Me.TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem.Text = "Türk Korsanlarının İngiltere'deki Faaliyetleri"
        '
        'İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem
        '
        Me.İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem.Name = "İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem"
        Me.İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem.Text = "İlk Türk Devletlerinde Kültür ve Uygarlık"
        '
        'İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem
        '
        Me.İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem.Name = "İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem"
        Me.İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem.Text = "İlk Türk Devletlerinin Diğer Devletlerle İlişkileri"
        '
        'TürklerVeİslâmiyetToolStripMenuItem
        '
        Me.TürklerVeİslâmiyetToolStripMenuItem.Name = "TürklerVeİslâmiyetToolStripMenuItem"
        Me.TürklerVeİslâmiyetToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürklerVeİslâmiyetToolStripMenuItem.Text = "Türkler ve İslâmiyet"
        '
        'TürkEviToolStripMenuItem
        '
        Me.TürkEviToolStripMenuItem.Name = "TürkEviToolStripMenuItem"
        Me.TürkEviToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürkEviToolStripMenuItem.Text = "Türk Evi"
        '
        'TürkHamamıToolStripMenuItem
        '
        Me.TürkHamamıToolStripMenuItem.Name = "TürkHamamıToolStripMenuItem"
        Me.TürkHamamıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürkHamamıToolStripMenuItem.Text = "Türk Hamamı"
        '
        'EskiTürkGelenekleriToolStripMenuItem
        '
        Me.EskiTürkGelenekleriToolStripMenuItem.Name = "EskiTürkGelenekleriToolStripMenuItem"
        Me.EskiTürkGelenekleriToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.EskiTürkGelenekleriToolStripMenuItem.Text = "Eski Türk Gelenekleri"
        '
        'EskiTürklerdeTanrıİnancıToolStripMenuItem
        '
        Me.EskiTürklerdeTanrıİnancıToolStripMenuItem.Name = "EskiTürklerdeTanrıİnancıToolStripMenuItem"
        Me.EskiTürklerdeTanrıİnancıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.EskiTürklerdeTanrıİnancıToolStripMenuItem.Text = "Eski Türklerde Tanrı İnancı"
        '
        'TürklerdeBayrakToolStripMenuItem
        '
        Me.TürklerdeBayrakToolStripMenuItem.Name = "TürklerdeBayrakToolStripMenuItem"
        Me.TürklerdeBayrakToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürklerdeBayrakToolStripMenuItem.Text = "Türklerde Bayrak"
        '
        'TürklerdeAskerlikToolStripMenuItem
        '
        Me.TürklerdeAskerlikToolStripMenuItem.Name = "TürklerdeAskerlikToolStripMenuItem"
        Me.TürklerdeAskerlikToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürklerdeAskerlikToolStripMenuItem.Text = "Türklerde Askerlik"
        '
        'TürklerdeOkçulukToolStripMenuItem
        '
        Me.TürklerdeOkçulukToolStripMenuItem.Name = "TürklerdeOkçulukToolStripMenuItem"
        Me.TürklerdeOkçulukToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürklerdeOkçulukToolStripMenuItem.Text = "Türklerde Okçuluk"
        '
        'NevruzToolStripMenuItem
        '
        Me.NevruzToolStripMenuItem.Name = "NevruzToolStripMenuItem"
        Me.NevruzToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.NevruzToolStripMenuItem.Text = "Nevruz"
        '
        'GüreşSporuToolStripMenuItem
        '
        Me.GüreşSporuToolStripMenuItem.Name = "GüreşSporuToolStripMenuItem"
        Me.GüreşSporuToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.GüreşSporuToolStripMenuItem.Text = "Güreş Sporu"
        '
        'KaragözİleHacivatOyunuToolStripMenuItem
        '
        Me.KaragözİleHacivatOyunuToolStripMenuItem.Name = "KaragözİleHacivatOyunuToolStripMenuItem"
        Me.KaragözİleHacivatOyunuToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.KaragözİleHacivatOyunuToolStripMenuItem.Text = "Karagöz ile Hacivat Oyunu"
        '
        'NasreddinHocaFıkralarıToolStripMenuItem
        '
        Me.NasreddinHocaFıkralarıToolStripMenuItem.Name = "NasreddinHocaFıkralarıToolStripMenuItem"
        Me.NasreddinHocaFıkralarıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.NasreddinHocaFıkralarıToolStripMenuItem.Text = "Nasreddin Hoca Fıkraları"
        '
        'CiritOyunuToolStripMenuItem
        '
        Me.CiritOyunuToolStripMenuItem.Name = "CiritOyunuToolStripMenuItem"
        Me.CiritOyunuToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.CiritOyunuToolStripMenuItem.Text = "Cirit Oyunu"
        '
        'KılıçKalkanOyunuToolStripMenuItem
        '
        Me.KılıçKalkanOyunuToolStripMenuItem.Name = "KılıçKalkanOyunuToolStripMenuItem"
        Me.KılıçKalkanOyunuToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.KılıçKalkanOyunuToolStripMenuItem.Text = "Kılıç Kalkan Oyunu"
        '
        'KımızToolStripMenuItem
        '
        Me.KımızToolStripMenuItem.Name = "KımızToolStripMenuItem"
        Me.KımızToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.KımızToolStripMenuItem.Text = "Kımız"
        '
        'MustafaKemalATATÜRKToolStripMenuItem
        '
        Me.MustafaKemalATATÜRKToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtatürkünKronolojikHayatıToolStripMenuItem, Me.AtatürkünİlkeleriToolStripMenuItem, Me.AtatürkünGençliğeHitabesiToolStripMenuItem, Me.AtatürkünTürklükÜzerineSözleriToolStripMenuItem, Me.AtatürkünBüyükNutkuToolStripMenuItem, Me.Atatürkün10YılNutkuToolStripMenuItem, Me.AtatürkünBursaNutkuToolStripMenuItem, Me.AtatürkünBalıkesirHutbesiToolStripMenuItem, Me.AtatürkünBüyüklükTanımıToolStripMenuItem, Me.AtatürkünTürkTanımıToolStripMenuItem, Me.AtatürkVeBozkurtToolStripMenuItem, Me.AtatürkVeTürkDünyasıToolStripMenuItem, Me.ÇaresizsenÇareSensinToolStripMenuItem})
        Me.MustafaKemalATATÜRKToolStripMenuItem.Name = "MustafaKemalATATÜRKToolStripMenuItem"
        Me.MustafaKemalATATÜRKToolStripMenuItem.Size = New System.Drawing.Size(128, 20)
        Me.MustafaKemalATATÜRKToolStripMenuItem.Text = "Mustafa Kemal Atatürk"
        '
        'AtatürkünKronolojikHayatıToolStripMenuItem
        '
        Me.AtatürkünKronolojikHayatıToolStripMenuItem.Name = "AtatürkünKronolojikHayatıToolStripMenuItem"
        Me.AtatürkünKronolojikHayatıToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünKronolojikHayatıToolStripMenuItem.Text = "Atatürk'ün Kronolojik Hayatı"
        '
        'AtatürkünİlkeleriToolStripMenuItem
        '
        Me.AtatürkünİlkeleriToolStripMenuItem.Name = "AtatürkünİlkeleriToolStripMenuItem"
        Me.AtatürkünİlkeleriToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünİlkeleriToolStripMenuItem.Text = "Atatürk'ün İlkeleri"
        '
        'AtatürkünGençliğeHitabesiToolStripMenuItem
        '
        Me.AtatürkünGençliğeHitabesiToolStripMenuItem.Name = "AtatürkünGençliğeHitabesiToolStripMenuItem"
        Me.AtatürkünGençliğeHitabesiToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünGençliğeHitabesiToolStripMenuItem.Text = "Atatürk'ün Gençliğe Hitabesi"
        '
        'AtatürkünTürklükÜzerineSözleriToolStripMenuItem
        '
        Me.AtatürkünTürklükÜzerineSözleriToolStripMenuItem.Name = "AtatürkünTürklükÜzerineSözleriToolStripMenuItem"
        Me.AtatürkünTürklükÜzerineSözleriToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünTürklükÜzerineSözleriToolStripMenuItem.Text = "Atatürk'ün Türklük Üzerine Sözleri"
        '
        'AtatürkünBüyükNutkuToolStripMenuItem
        '
        Me.AtatürkünBüyükNutkuToolStripMenuItem.Name = "AtatürkünBüyükNutkuToolStripMenuItem"
        Me.AtatürkünBüyükNutkuToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünBüyükNutkuToolStripMenuItem.Text = "Atatürk'ün Büyük Nutku"
        '
        'Atatürkün10YılNutkuToolStripMenuItem
        '
        Me.Atatürkün10YılNutkuToolStripMenuItem.Name = "Atatürkün10YılNutkuToolStripMenuItem"
        Me.Atatürkün10YılNutkuToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.Atatürkün10YılNutkuToolStripMenuItem.Text = "Atatürk'ün 10.Yıl Nutku"
        '
        'AtatürkünBursaNutkuToolStripMenuItem
        '
        Me.AtatürkünBursaNutkuToolStripMenuItem.Name = "AtatürkünBursaNutkuToolStripMenuItem"
        Me.AtatürkünBursaNutkuToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünBursaNutkuToolStripMenuItem.Text = "Atatürk'ün Bursa Nutku"
        '
        'AtatürkünBalıkesirHutbesiToolStripMenuItem
        '
        Me.AtatürkünBalıkesirHutbesiToolStripMenuItem.Name = "AtatürkünBalıkesirHutbesiToolStripMenuItem"
        Me.AtatürkünBalıkesirHutbesiToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünBalıkesirHutbesiToolStripMenuItem.Text = "Atatürk'ün Balıkesir Hutbesi"
        '
        'AtatürkünBüyüklükTanımıToolStripMenuItem
        '
        Me.AtatürkünBüyüklükTanımıToolStripMenuItem.Name = "AtatürkünBüyüklükTanımıToolStripMenuItem"
        Me.AtatürkünBüyüklükTanımıToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünBüyüklükTanımıToolStripMenuItem.Text = "Atatürk'ün Büyüklük Tanımı"
        '
        'AtatürkünTürkTanımıToolStripMenuItem
        '
        Me.AtatürkünTürkTanımıToolStripMenuItem.Name = "AtatürkünTürkTanımıToolStripMenuItem"
        Me.AtatürkünTürkTanımıToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkünTürkTanımıToolStripMenuItem.Text = "Atatürk'ün Türk Tanımı"
        '
        'AtatürkVeBozkurtToolStripMenuItem
        '
        Me.AtatürkVeBozkurtToolStripMenuItem.Name = "AtatürkVeBozkurtToolStripMenuItem"
        Me.AtatürkVeBozkurtToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkVeBozkurtToolStripMenuItem.Text = "Atatürk ve Bozkurt"
        '
        'AtatürkVeTürkDünyasıToolStripMenuItem
        '
        Me.AtatürkVeTürkDünyasıToolStripMenuItem.Name = "AtatürkVeTürkDünyasıToolStripMenuItem"
        Me.AtatürkVeTürkDünyasıToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AtatürkVeTürkDünyasıToolStripMenuItem.Text = "Atatürk ve Türk Dünyası"
        '
        'ÇaresizsenÇareSensinToolStripMenuItem
        '
        Me.ÇaresizsenÇareSensinToolStripMenuItem.Name = "ÇaresizsenÇareSensinToolStripMenuItem"
        Me.ÇaresizsenÇareSensinToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ÇaresizsenÇareSensinToolStripMenuItem.Text = "Çaresizsen Çare Sensin"
        '
        'ÖzelİncelemelerToolStripMenuItem
        '
        Me.ÖzelİncelemelerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürkDünyasıToolStripMenuItem, Me.TürkTarihininÖnemliOlaylarıToolStripMenuItem, Me.TürkTarihTeziToolStripMenuItem, Me.TürkçülüğünEsaslarıToolStripMenuItem, Me.TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem, Me.TürkTarihindeGöçHareketleriToolStripMenuItem, Me.KurtuluşSavaşıToolStripMenuItem, Me.MohaçMeydanSavaşıToolStripMenuItem, Me.OrhunYazısıToolStripMenuItem, Me.OrhunKitâbelerindeYazılanlarToolStripMenuItem, Me.TürkKültürüVeTarihindeAtToolStripMenuItem, Me.TürkKültürüVeTarihindeBozkurtToolStripMenuItem, Me.TarihiAdımlarToolStripMenuItem, Me.TürkTarihiToolStripMenuItem, Me.KutadguBiligdeTöreToolStripMenuItem, Me.ManasDestanınınİncelenmesiToolStripMenuItem, Me.PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem})
        Me.ÖzelİncelemelerToolStripMenuItem.Name = "ÖzelİncelemelerToolStripMenuItem"
        Me.ÖzelİncelemelerToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.ÖzelİncelemelerToolStripMenuItem.Text = "Özel İncelemeler"
        '
        'TürkDünyasıToolStripMenuItem
        '
        Me.TürkDünyasıToolStripMenuItem.Name = "TürkDünyasıToolStripMenuItem"
        Me.TürkDünyasıToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkDünyasıToolStripMenuItem.Text = "Türk Dünyası"
        '
        'TürkTarihininÖnemliOlaylarıToolStripMenuItem
        '
        Me.TürkTarihininÖnemliOlaylarıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KavimlerGöçüToolStripMenuItem, Me.TalasSavaşıToolStripMenuItem, Me.MalazgirtMeydanSavaşıToolStripMenuItem, Me.İstanbulunFethiToolStripMenuItem, Me.ÇanakkaleSavaşıToolStripMenuItem})
        Me.TürkTarihininÖnemliOlaylarıToolStripMenuItem.Name = "TürkTarihininÖnemliOlaylarıToolStripMenuItem"
        Me.TürkTarihininÖnemliOlaylarıToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkTarihininÖnemliOlaylarıToolStripMenuItem.Text = "Türk Tarihinin Önemli Olayları"
        '
        'KavimlerGöçüToolStripMenuItem
        '
        Me.KavimlerGöçüToolStripMenuItem.Name = "KavimlerGöçüToolStripMenuItem"
        Me.KavimlerGöçüToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.KavimlerGöçüToolStripMenuItem.Text = "Kavimler Göçü"
        '
        'TalasSavaşıToolStripMenuItem
        '
        Me.TalasSavaşıToolStripMenuItem.Name = "TalasSavaşıToolStripMenuItem"
        Me.TalasSavaşıToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.TalasSavaşıToolStripMenuItem.Text = "Talas Savaşı"
        '
        'MalazgirtMeydanSavaşıToolStripMenuItem
        '
        Me.MalazgirtMeydanSavaşıToolStripMenuItem.Name = "MalazgirtMeydanSavaşıToolStripMenuItem"
        Me.MalazgirtMeydanSavaşıToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.MalazgirtMeydanSavaşıToolStripMenuItem.Text = "Malazgirt Meydan Savaşı"
        '
        'İstanbulunFethiToolStripMenuItem
        '
        Me.İstanbulunFethiToolStripMenuItem.Name = "İstanbulunFethiToolStripMenuItem"
        Me.İstanbulunFethiToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.İstanbulunFethiToolStripMenuItem.Text = "İstanbul'un Fethi"
        '
        'ÇanakkaleSavaşıToolStripMenuItem
        '
        Me.ÇanakkaleSavaşıToolStripMenuItem.Name = "ÇanakkaleSavaşıToolStripMenuItem"
        Me.ÇanakkaleSavaşıToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ÇanakkaleSavaşıToolStripMenuItem.Text = "Çanakkale Savaşı"
        '
        'TürkTarihTeziToolStripMenuItem
        '
        Me.TürkTarihTeziToolStripMenuItem.Name = "TürkTarihTeziToolStripMenuItem"
        Me.TürkTarihTeziToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkTarihTeziToolStripMenuItem.Text = "Türk Tarih Tezi"
        '
        'TürkçülüğünEsaslarıToolStripMenuItem
        '
        Me.TürkçülüğünEsaslarıToolStripMenuItem.Name = "TürkçülüğünEsaslarıToolStripMenuItem"
        Me.TürkçülüğünEsaslarıToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkçülüğünEsaslarıToolStripMenuItem.Text = "Türkçülüğün Esasları (Ziya Gökalp)"
        '
        'TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem
        '
        Me.TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem.Name = "TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem"
        Me.TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem.Text = "Türk Devletleri'nin Kuruluş ve Yıkılış Tarihleri"
        '
        'TürkTarihindeGöçHareketleriToolStripMenuItem
        '
        Me.TürkTarihindeGöçHareketleriToolStripMenuItem.Name = "TürkTarihindeGöçHareketleriToolStripMenuItem"
        Me.TürkTarihindeGöçHareketleriToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkTarihindeGöçHareketleriToolStripMenuItem.Text = "Türk Tarihinde Göç Hareketleri"
        '
        'KurtuluşSavaşıToolStripMenuItem
        '
        Me.KurtuluşSavaşıToolStripMenuItem.Name = "KurtuluşSavaşıToolStripMenuItem"
        Me.KurtuluşSavaşıToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.KurtuluşSavaşıToolStripMenuItem.Text = "Kurtuluş Savaşı"
        '
        'MohaçMeydanSavaşıToolStripMenuItem
        '
        Me.MohaçMeydanSavaşıToolStripMenuItem.Name = "MohaçMeydanSavaşıToolStripMenuItem"
        Me.MohaçMeydanSavaşıToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.MohaçMeydanSavaşıToolStripMenuItem.Text = "Mohaç Meydan Savaşı"
        '
        'OrhunYazısıToolStripMenuItem
        '
        Me.OrhunYazısıToolStripMenuItem.Name = "OrhunYazısıToolStripMenuItem"
        Me.OrhunYazısıToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.OrhunYazısıToolStripMenuItem.Text = "Orhun Yazısı"
        '
        'OrhunKitâbelerindeYazılanlarToolStripMenuItem
        '
        Me.OrhunKitâbelerindeYazılanlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BilgeKağanKitâbesindeYazılanlarToolStripMenuItem, Me.KültiginKitâbesindeYazılanlarToolStripMenuItem, Me.VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem})
        Me.OrhunKitâbelerindeYazılanlarToolStripMenuItem.Name = "OrhunKitâbelerindeYazılanlarToolStripMenuItem"
        Me.OrhunKitâbelerindeYazılanlarToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.OrhunKitâbelerindeYazılanlarToolStripMenuItem.Text = "Orhun Kitâbeleri'nde Yazılanlar"
        '
        'BilgeKağanKitâbesindeYazılanlarToolStripMenuItem
        '
        Me.BilgeKağanKitâbesindeYazılanlarToolStripMenuItem.Name = "BilgeKağanKitâbesindeYazılanlarToolStripMenuItem"
        Me.BilgeKağanKitâbesindeYazılanlarToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.BilgeKağanKitâbesindeYazılanlarToolStripMenuItem.Text = "Bilge Kağan Kitâbesi'nde Yazılanlar"
        '
        'KültiginKitâbesindeYazılanlarToolStripMenuItem
        '
        Me.KültiginKitâbesindeYazılanlarToolStripMenuItem.Name = "KültiginKitâbesindeYazılanlarToolStripMenuItem"
        Me.KültiginKitâbesindeYazılanlarToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.KültiginKitâbesindeYazılanlarToolStripMenuItem.Text = "Kültigin Kitâbesi'nde Yazılanlar"
        '
        'VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem
        '
        Me.VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem.Name = "VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem"
        Me.VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem.Text = "Vezir Tonyukuk Kitâbesi'nde Yazılanlar"
        '
        'TürkKültürüVeTarihindeAtToolStripMenuItem
        '
        Me.TürkKültürüVeTarihindeAtToolStripMenuItem.Name = "TürkKültürüVeTarihindeAtToolStripMenuItem"
        Me.TürkKültürüVeTarihindeAtToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkKültürüVeTarihindeAtToolStripMenuItem.Text = "Türk Kültürü ve Tarihinde At"
        '
        'TürkKültürüVeTarihindeBozkurtToolStripMenuItem
        '
        Me.TürkKültürüVeTarihindeBozkurtToolStripMenuItem.Name = "TürkKültürüVeTarihindeBozkurtToolStripMenuItem"
        Me.TürkKültürüVeTarihindeBozkurtToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkKültürüVeTarihindeBozkurtToolStripMenuItem.Text = "Türk Kültürü ve Tarihinde Bozkurt"
        '
        'TarihiAdımlarToolStripMenuItem
        '
        Me.TarihiAdımlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.İtalyaSeferiToolStripMenuItem, Me.AlmanyaSeferiToolStripMenuItem, Me.DonVolgaProjesiToolStripMenuItem})
        Me.TarihiAdımlarToolStripMenuItem.Name = "TarihiAdımlarToolStripMenuItem"
        Me.TarihiAdımlarToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TarihiAdımlarToolStripMenuItem.Text = "Tarihi Adımlar"
        '
        'İtalyaSeferiToolStripMenuItem
        '
        Me.İtalyaSeferiToolStripMenuItem.Name = "İtalyaSeferiToolStripMenuItem"
        Me.İtalyaSeferiToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.İtalyaSeferiToolStripMenuItem.Text = "İtalya Seferi"
        '
        'AlmanyaSeferiToolStripMenuItem
        '
        Me.AlmanyaSeferiToolStripMenuItem.Name = "AlmanyaSeferiToolStripMenuItem"
        Me.AlmanyaSeferiToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.AlmanyaSeferiToolStripMenuItem.Text = "Almanya Seferi"
        '
        'DonVolgaProjesiToolStripMenuItem
        '
        Me.DonVolgaProjesiToolStripMenuItem.Name = "DonVolgaProjesiToolStripMenuItem"
        Me.DonVolgaProjesiToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.DonVolgaProjesiToolStripMenuItem.Text = "Don-Volga Projesi"
        '
        'TürkTarihiToolStripMenuItem
        '
        Me.TürkTarihiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GururYokToolStripMenuItem, Me.KınalıHasanToolStripMenuItem, Me.KırBuOklarıToolStripMenuItem, Me.SözüneSadıkOlToolStripMenuItem, Me.TatungFuZaferiToolStripMenuItem, Me.AlparslanınDuasıToolStripMenuItem, Me.YavuzunZerafetiToolStripMenuItem, Me.TürkGibiToolStripMenuItem, Me.KanunininMektubuToolStripMenuItem, Me.SanaEmrediyorumToolStripMenuItem, Me.OsmanGâzininMirasıToolStripMenuItem, Me.BizSeniUyanıkBilirdikToolStripMenuItem, Me.OsmanGâzininVasiyetiToolStripMenuItem, Me.TürkiyeninBMyeGirişiToolStripMenuItem, Me.BenFatihAyağaKalkToolStripMenuItem, Me.SultanIMuradınDuasıToolStripMenuItem, Me.FatihveKazıklıVoyvodaToolStripMenuItem, Me.SenSelimiNeZannettinToolStripMenuItem, Me.KararVerebilmeYeteneğiToolStripMenuItem, Me.BirTürkDünyayaBedeldirToolStripMenuItem, Me.SeniKanunaŞikayetEderizToolStripMenuItem, Me.BuDevletÖyleBirDevlettirKiToolStripMenuItem, Me.TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem, Me.KaralarTükendiSuyaSürdükAtToolStripMenuItem, Me.MekkeveMedineninHizmetçisiyimToolStripMenuItem, Me.ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem, Me.KampusToolStripMenuItem, Me.İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem, Me.KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem, Me.BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem, Me.İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem, Me.İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem, Me.OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem, Me.ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem})
        Me.TürkTarihiToolStripMenuItem.Name = "TürkTarihiToolStripMenuItem"
        Me.TürkTarihiToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.TürkTarihiToolStripMenuItem.Text = "Türk Tarihinden Yaşanmış Olaylar"
        '
        'GururYokToolStripMenuItem
        '
        Me.GururYokToolStripMenuItem.Name = "GururYokToolStripMenuItem"
        Me.GururYokToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.GururYokToolStripMenuItem.Text = "Gurur Yok!"
        '
        'KınalıHasanToolStripMenuItem
        '
        Me.KınalıHasanToolStripMenuItem.Name = "KınalıHasanToolStripMenuItem"
        Me.KınalıHasanToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.KınalıHasanToolStripMenuItem.Text = "Kınalı Hasan"
        '
        'KırBuOklarıToolStripMenuItem
        '
        Me.KırBuOklarıToolStripMenuItem.Name = "KırBuOklarıToolStripMenuItem"
        Me.KırBuOklarıToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.KırBuOklarıToolStripMenuItem.Text = "Kır Bu Okları"
        '
        'SözüneSadıkOlToolStripMenuItem
        '
        Me.SözüneSadıkOlToolStripMenuItem.Name = "SözüneSadıkOlToolStripMenuItem"
        Me.SözüneSadıkOlToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.SözüneSadıkOlToolStripMenuItem.Text = "Sözüne Sadık Ol"
        '
        'TatungFuZaferiToolStripMenuItem
        '
        Me.TatungFuZaferiToolStripMenuItem.Name = "TatungFuZaferiToolStripMenuItem"
        Me.TatungFuZaferiToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.TatungFuZaferiToolStripMenuItem.Text = "Tatung-Fu Zaferi"
        '
        'AlparslanınDuasıToolStripMenuItem
        '
        Me.AlparslanınDuasıToolStripMenuItem.Name = "AlparslanınDuasıToolStripMenuItem"
        Me.AlparslanınDuasıToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.AlparslanınDuasıToolStripMenuItem.Text = "Alparslan'ın Duası"
        '
        'YavuzunZerafetiToolStripMenuItem
        '
        Me.YavuzunZerafetiToolStripMenuItem.Name = "YavuzunZerafetiToolStripMenuItem"
        Me.YavuzunZerafetiToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
    End Sub

End Class
