Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'KültiginToolStripMenuItem
        '
        Me.KültiginToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KültiginToolStripMenuItem.Text = "Kültigin"
        '
        'KürşadToolStripMenuItem
        '
        Me.KürşadToolStripMenuItem.Name = "KürşadToolStripMenuItem"
        Me.KürşadToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KürşadToolStripMenuItem.Text = "Kürşad"
        '
        'LToolStripMenuItem
        '
        Me.LToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LevnîToolStripMenuItem})
        Me.LToolStripMenuItem.Name = "LToolStripMenuItem"
        Me.LToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.LToolStripMenuItem.Text = "L"
        '
        'LevnîToolStripMenuItem
        '
        Me.LevnîToolStripMenuItem.Name = "LevnîToolStripMenuItem"
        Me.LevnîToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.LevnîToolStripMenuItem.Text = "Levnî"
        '
        'MToolStripMenuItem
        '
        Me.MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MahdumKuluToolStripMenuItem, Me.MehmedEsadYesâriEfendiToolStripMenuItem, Me.MehmedÂkifErsoyToolStripMenuItem, Me.MehToolStripMenuItem, Me.MelikşahToolStripMenuItem, Me.MevlanâCeToolStripMenuItem, Me.MezamortaHüseyinPaşaToolStripMenuItem, Me.MimarKemalettinToolStripMenuItem, Me.MimarSinanToolStripMenuItem, Me.MirzaFethAliAhundzadeToolStripMenuItem, Me.MuhsinErtuğrulToolStripMenuItem, Me.MuratReisToolStripMenuItem, Me.MustafaKemalAtatürkToolStripMenuItem1, Me.MünirNurettinSelçukToolStripMenuItem})
        Me.MToolStripMenuItem.Name = "MToolStripMenuItem"
        Me.MToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.MToolStripMenuItem.Text = "M"
        '
        'MahdumKuluToolStripMenuItem
        '
        Me.MahdumKuluToolStripMenuItem.Name = "MahdumKuluToolStripMenuItem"
        Me.MahdumKuluToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MahdumKuluToolStripMenuItem.Text = "Mahdum Kulu"
        '
        'MehmedEsadYesâriEfendiToolStripMenuItem
        '
        Me.MehmedEsadYesâriEfendiToolStripMenuItem.Name = "MehmedEsadYesâriEfendiToolStripMenuItem"
        Me.MehmedEsadYesâriEfendiToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MehmedEsadYesâriEfendiToolStripMenuItem.Text = "Mehmed Esad Yesâri Efendi"
        '
        'MehmedÂkifErsoyToolStripMenuItem
        '
        Me.MehmedÂkifErsoyToolStripMenuItem.Name = "MehmedÂkifErsoyToolStripMenuItem"
        Me.MehmedÂkifErsoyToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MehmedÂkifErsoyToolStripMenuItem.Text = "Mehmet Âkif Ersoy"
        '
        'MehToolStripMenuItem
        '
        Me.MehToolStripMenuItem.Name = "MehToolStripMenuItem"
        Me.MehToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MehToolStripMenuItem.Text = "Mehmet Emin Yurdakul"
        '
        'MelikşahToolStripMenuItem
        '
        Me.MelikşahToolStripMenuItem.Name = "MelikşahToolStripMenuItem"
        Me.MelikşahToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MelikşahToolStripMenuItem.Text = "Melikşah"
        '
        'MevlanâCeToolStripMenuItem
        '
        Me.MevlanâCeToolStripMenuItem.Name = "MevlanâCeToolStripMenuItem"
        Me.MevlanâCeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MevlanâCeToolStripMenuItem.Text = "Mevlâna Celaleddin Rumi"
        '
        'MezamortaHüseyinPaşaToolStripMenuItem
        '
        Me.MezamortaHüseyinPaşaToolStripMenuItem.Name = "MezamortaHüseyinPaşaToolStripMenuItem"
        Me.MezamortaHüseyinPaşaToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MezamortaHüseyinPaşaToolStripMenuItem.Text = "Mezamorta Hüseyin Paşa"
        '
        'MimarKemalettinToolStripMenuItem
        '
        Me.MimarKemalettinToolStripMenuItem.Name = "MimarKemalettinToolStripMenuItem"
        Me.MimarKemalettinToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MimarKemalettinToolStripMenuItem.Text = "Mimar Kemalettin"
        '
        'MimarSinanToolStripMenuItem
        '
        Me.MimarSinanToolStripMenuItem.Name = "MimarSinanToolStripMenuItem"
        Me.MimarSinanToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MimarSinanToolStripMenuItem.Text = "Mimar Sinan"
        '
        'MirzaFethAliAhundzadeToolStripMenuItem
        '
        Me.MirzaFethAliAhundzadeToolStripMenuItem.Name = "MirzaFethAliAhundzadeToolStripMenuItem"
        Me.MirzaFethAliAhundzadeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MirzaFethAliAhundzadeToolStripMenuItem.Text = "Mirza Feth Ali Ahundzade"
        '
        'MuhsinErtuğrulToolStripMenuItem
        '
        Me.MuhsinErtuğrulToolStripMenuItem.Name = "MuhsinErtuğrulToolStripMenuItem"
        Me.MuhsinErtuğrulToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MuhsinErtuğrulToolStripMenuItem.Text = "Muhsin Ertuğrul"
        '
        'MuratReisToolStripMenuItem
        '
        Me.MuratReisToolStripMenuItem.Name = "MuratReisToolStripMenuItem"
        Me.MuratReisToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MuratReisToolStripMenuItem.Text = "Murat Reis"
        '
        'MustafaKemalAtatürkToolStripMenuItem1
        '
        Me.MustafaKemalAtatürkToolStripMenuItem1.Name = "MustafaKemalAtatürkToolStripMenuItem1"
        Me.MustafaKemalAtatürkToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.MustafaKemalAtatürkToolStripMenuItem1.Text = "Mustafa Kemal Atatürk"
        '
        'MünirNurettinSelçukToolStripMenuItem
        '
        Me.MünirNurettinSelçukToolStripMenuItem.Name = "MünirNurettinSelçukToolStripMenuItem"
        Me.MünirNurettinSelçukToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MünirNurettinSelçukToolStripMenuItem.Text = "Münir Nurettin Selçuk"
        '
        'NToolStripMenuItem
        '
        Me.NToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NaimaToolStripMenuItem, Me.NamıkKemalToolStripMenuItem, Me.NasîrüddinTûsîToolStripMenuItem, Me.NasreddinHocaToolStripMenuItem, Me.NecipAsımBeyToolStripMenuItem, Me.NecipFazılKısakürekToolStripMenuItem, Me.NedimToolStripMenuItem, Me.NefiToolStripMenuItem, Me.NizamülmülkToolStripMenuItem})
        Me.NToolStripMenuItem.Name = "NToolStripMenuItem"
        Me.NToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.NToolStripMenuItem.Text = "N"
        '
        'NaimaToolStripMenuItem
        '
        Me.NaimaToolStripMenuItem.Name = "NaimaToolStripMenuItem"
        Me.NaimaToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NaimaToolStripMenuItem.Text = "Nâima"
        '
        'NamıkKemalToolStripMenuItem
        '
        Me.NamıkKemalToolStripMenuItem.Name = "NamıkKemalToolStripMenuItem"
        Me.NamıkKemalToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NamıkKemalToolStripMenuItem.Text = "Nâmık Kemal"
        '
        'NasîrüddinTûsîToolStripMenuItem
        '
        Me.NasîrüddinTûsîToolStripMenuItem.Name = "NasîrüddinTûsîToolStripMenuItem"
        Me.NasîrüddinTûsîToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NasîrüddinTûsîToolStripMenuItem.Text = "Nasîrüddin Tûsî"
        '
        'NasreddinHocaToolStripMenuItem
        '
        Me.NasreddinHocaToolStripMenuItem.Name = "NasreddinHocaToolStripMenuItem"
        Me.NasreddinHocaToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NasreddinHocaToolStripMenuItem.Text = "Nasreddin Hoca"
        '
        'NecipAsımBeyToolStripMenuItem
        '
        Me.NecipAsımBeyToolStripMenuItem.Name = "NecipAsımBeyToolStripMenuItem"
        Me.NecipAsımBeyToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NecipAsımBeyToolStripMenuItem.Text = "Necip Âsım Bey"
        '
        'NecipFazılKısakürekToolStripMenuItem
        '
        Me.NecipFazılKısakürekToolStripMenuItem.Name = "NecipFazılKısakürekToolStripMenuItem"
        Me.NecipFazılKısakürekToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NecipFazılKısakürekToolStripMenuItem.Text = "Necip Fâzıl Kısakürek"
        '
        'NedimToolStripMenuItem
        '
        Me.NedimToolStripMenuItem.Name = "NedimToolStripMenuItem"
        Me.NedimToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NedimToolStripMenuItem.Text = "Nedim"
        '
        'NefiToolStripMenuItem
        '
        Me.NefiToolStripMenuItem.Name = "NefiToolStripMenuItem"
        Me.NefiToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NefiToolStripMenuItem.Text = "Nef'i"
        '
        'NizamülmülkToolStripMenuItem
        '
        Me.NizamülmülkToolStripMenuItem.Name = "NizamülmülkToolStripMenuItem"
        Me.NizamülmülkToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NizamülmülkToolStripMenuItem.Text = "Nizamülmülk"
        '
        'OToolStripMenuItem
        '
        Me.OToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OğuzHanToolStripMenuItem, Me.OktaySinanoğluToolStripMenuItem, Me.OruçReisToolStripMenuItem, Me.OsmanGâziToolStripMenuItem1, Me.OsmanHamdiBeyToolStripMenuItem})
        Me.OToolStripMenuItem.Name = "OToolStripMenuItem"
        Me.OToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.OToolStripMenuItem.Text = "O"
        '
        'OğuzHanToolStripMenuItem
        '
        Me.OğuzHanToolStripMenuItem.Name = "OğuzHanToolStripMenuItem"
        Me.OğuzHanToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OğuzHanToolStripMenuItem.Text = "Oğuz Han (Mete)"
        '
        'OktaySinanoğluToolStripMenuItem
        '
        Me.OktaySinanoğluToolStripMenuItem.Name = "OktaySinanoğluToolStripMenuItem"
        Me.OktaySinanoğluToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OktaySinanoğluToolStripMenuItem.Text = "Oktay Sinanoğlu"
        '
        'OruçReisToolStripMenuItem
        '
        Me.OruçReisToolStripMenuItem.Name = "OruçReisToolStripMenuItem"
        Me.OruçReisToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OruçReisToolStripMenuItem.Text = "Oruç Reis"
        '
        'OsmanGâziToolStripMenuItem1
        '
        Me.OsmanGâziToolStripMenuItem1.Name = "OsmanGâziToolStripMenuItem1"
        Me.OsmanGâziToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.OsmanGâziToolStripMenuItem1.Text = "Osman Gâzi"
        '
        'OsmanHamdiBeyToolStripMenuItem
        '
        Me.OsmanHamdiBeyToolStripMenuItem.Name = "OsmanHamdiBeyToolStripMenuItem"
        Me.OsmanHamdiBeyToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OsmanHamdiBeyToolStripMenuItem.Text = "Osman Hamdi Bey"
        '
        'ÖToolStripMenuItem
        '
        Me.ÖToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖmerSeyfettinToolStripMenuItem})
        Me.ÖToolStripMenuItem.Name = "ÖToolStripMenuItem"
        Me.ÖToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ÖToolStripMenuItem.Text = "Ö"
        '
        'ÖmerSeyfettinToolStripMenuItem
        '
        Me.ÖmerSeyfettinToolStripMenuItem.Name = "ÖmerSeyfettinToolStripMenuItem"
        Me.ÖmerSeyfettinToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ÖmerSeyfettinToolStripMenuItem.Text = "Ömer Seyfettin"
        '
        'PToolStripMenuItem
        '
        Me.PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PiriReisToolStripMenuItem, Me.PiyalePaşaToolStripMenuItem})
        Me.PToolStripMenuItem.Name = "PToolStripMenuItem"
        Me.PToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.PToolStripMenuItem.Text = "P"
        '
        'PiriReisToolStripMenuItem
        '
        Me.PiriReisToolStripMenuItem.Name = "PiriReisToolStripMenuItem"
        Me.PiriReisToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.PiriReisToolStripMenuItem.Text = "Pîr-î Reis"
        '
        'PiyalePaşaToolStripMenuItem
        '
        Me.PiyalePaşaToolStripMenuItem.Name = "PiyalePaşaToolStripMenuItem"
        Me.PiyalePaşaToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.PiyalePaşaToolStripMenuItem.Text = "Piyale Paşa"
        '
        'RToolStripMenuItem
        '
        Me.RToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RâzîToolStripMenuItem})
        Me.RToolStripMenuItem.Name = "RToolStripMenuItem"
        Me.RToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.RToolStripMenuItem.Text = "R"
        '
        'RâzîToolStripMenuItem
        '
        Me.RâzîToolStripMenuItem.Name = "RâzîToolStripMenuItem"
        Me.RâzîToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.RâzîToolStripMenuItem.Text = "Râzî"
        '
        'SToolStripMenuItem
        '
        Me.SToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SabihaGökçenToolStripMenuItem, Me.SalihReisToolStripMenuItem, Me.SatukBuğraHanToolStripMenuItem, Me.SelçukBeyToolStripMenuItem, Me.SeydiAliReisToolStripMenuItem, Me.SokolluMehmetPaşaToolStripMenuItem, Me.SultanİkinciAbdülhamidToolStripMenuItem, Me.SultanSencerToolStripMenuItem, Me.SüleymanÇelebiToolStripMenuItem, Me.SüleymanPaşaToolStripMenuItem})
        Me.SToolStripMenuItem.Name = "SToolStripMenuItem"
        Me.SToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.SToolStripMenuItem.Text = "S"
        '
        'SabihaGökçenToolStripMenuItem
        '
        Me.SabihaGökçenToolStripMenuItem.Name = "SabihaGökçenToolStripMenuItem"
        Me.SabihaGökçenToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SabihaGökçenToolStripMenuItem.Text = "Sabiha Gökçen"
        '
        'SalihReisToolStripMenuItem
        '
        Me.SalihReisToolStripMenuItem.Name = "SalihReisToolStripMenuItem"
        Me.SalihReisToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SalihReisToolStripMenuItem.Text = "Salih Reis"
        '
        'SatukBuğraHanToolStripMenuItem
        '
        Me.SatukBuğraHanToolStripMenuItem.Name = "SatukBuğraHanToolStripMenuItem"
        Me.SatukBuğraHanToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SatukBuğraHanToolStripMenuItem.Text = "Satuk Buğra Han"
        '
        'SelçukBeyToolStripMenuItem
        '
        Me.SelçukBeyToolStripMenuItem.Name = "SelçukBeyToolStripMenuItem"
        Me.SelçukBeyToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SelçukBeyToolStripMenuItem.Text = "Selçuk Bey"
        '
        'SeydiAliReisToolStripMenuItem
        '
        Me.SeydiAliReisToolStripMenuItem.Name = "SeydiAliReisToolStripMenuItem"
        Me.SeydiAliReisToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SeydiAliReisToolStripMenuItem.Text = "Seydi Ali Reis"
        '
        'SokolluMehmetPaşaToolStripMenuItem
        '
        Me.SokolluMehmetPaşaToolStripMenuItem.Name = "SokolluMehmetPaşaToolStripMenuItem"
        Me.SokolluMehmetPaşaToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SokolluMehmetPaşaToolStripMenuItem.Text = "Sokollu Mehmet Paşa"
        '
        'SultanİkinciAbdülhamidToolStripMenuItem
        '
        Me.SultanİkinciAbdülhamidToolStripMenuItem.Name = "SultanİkinciAbdülhamidToolStripMenuItem"
        Me.SultanİkinciAbdülhamidToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SultanİkinciAbdülhamidToolStripMenuItem.Text = "Sultan II.Abdülhamid"
        '
        'SultanSencerToolStripMenuItem
        '
        Me.SultanSencerToolStripMenuItem.Name = "SultanSencerToolStripMenuItem"
        Me.SultanSencerToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SultanSencerToolStripMenuItem.Text = "Sultan Sencer"
        '
        'SüleymanÇelebiToolStripMenuItem
        '
        Me.SüleymanÇelebiToolStripMenuItem.Name = "SüleymanÇelebiToolStripMenuItem"
        Me.SüleymanÇelebiToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SüleymanÇelebiToolStripMenuItem.Text = "Süleyman Çelebi"
        '
        'SüleymanPaşaToolStripMenuItem
        '
        Me.SüleymanPaşaToolStripMenuItem.Name = "SüleymanPaşaToolStripMenuItem"
        Me.SüleymanPaşaToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SüleymanPaşaToolStripMenuItem.Text = "Süleyman Paşa"
        '
        'ŞToolStripMenuItem
        '
        Me.ŞToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ŞahCihanToolStripMenuItem, Me.ŞekerAhmetPaşaToolStripMenuItem, Me.ŞemseddinFenarîToolStripMenuItem, Me.ŞemseddinSamiToolStripMenuItem, Me.ŞeyhEdebaliToolStripMenuItem, Me.ŞeyhGalipToolStripMenuItem, Me.ŞeyhHamdullahToolStripMenuItem, Me.ŞinasiToolStripMenuItem})
        Me.ŞToolStripMenuItem.Name = "ŞToolStripMenuItem"
        Me.ŞToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ŞToolStripMenuItem.Text = "Ş"
        '
        'ŞahCihanToolStripMenuItem
        '
        Me.ŞahCihanToolStripMenuItem.Name = "ŞahCihanToolStripMenuItem"
        Me.ŞahCihanToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞahCihanToolStripMenuItem.Text = "Şah Cihan"
        '
        'ŞekerAhmetPaşaToolStripMenuItem
        '
        Me.ŞekerAhmetPaşaToolStripMenuItem.Name = "ŞekerAhmetPaşaToolStripMenuItem"
        Me.ŞekerAhmetPaşaToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞekerAhmetPaşaToolStripMenuItem.Text = "Şeker Ahmet Paşa"
        '
        'ŞemseddinFenarîToolStripMenuItem
        '
        Me.ŞemseddinFenarîToolStripMenuItem.Name = "ŞemseddinFenarîToolStripMenuItem"
        Me.ŞemseddinFenarîToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞemseddinFenarîToolStripMenuItem.Text = "Şemseddin Fenârî"
        '
        'ŞemseddinSamiToolStripMenuItem
        '
        Me.ŞemseddinSamiToolStripMenuItem.Name = "ŞemseddinSamiToolStripMenuItem"
        Me.ŞemseddinSamiToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞemseddinSamiToolStripMenuItem.Text = "Şemseddin Sâmi"
        '
        'ŞeyhEdebaliToolStripMenuItem
        '
        Me.ŞeyhEdebaliToolStripMenuItem.Name = "ŞeyhEdebaliToolStripMenuItem"
        Me.ŞeyhEdebaliToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞeyhEdebaliToolStripMenuItem.Text = "Şeyh Edebâli"
        '
        'ŞeyhGalipToolStripMenuItem
        '
        Me.ŞeyhGalipToolStripMenuItem.Name = "ŞeyhGalipToolStripMenuItem"
        Me.ŞeyhGalipToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞeyhGalipToolStripMenuItem.Text = "Şeyh Gâlip"
        '
        'ŞeyhHamdullahToolStripMenuItem
        '
        Me.ŞeyhHamdullahToolStripMenuItem.Name = "ŞeyhHamdullahToolStripMenuItem"
        Me.ŞeyhHamdullahToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞeyhHamdullahToolStripMenuItem.Text = "Şeyh Hamdullah"
        '
        'ŞinasiToolStripMenuItem
        '
        Me.ŞinasiToolStripMenuItem.Name = "ŞinasiToolStripMenuItem"
        Me.ŞinasiToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ŞinasiToolStripMenuItem.Text = "Şinâsi"
        '
        'TToolStripMenuItem
        '
        Me.TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TanburiCemilBeyToolStripMenuItem, Me.TevfikFikretToolStripMenuItem, Me.TimurToolStripMenuItem, Me.TuğrulBeyToolStripMenuItem, Me.TurgutReisToolStripMenuItem})
        Me.TToolStripMenuItem.Name = "TToolStripMenuItem"
        Me.TToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.TToolStripMenuItem.Text = "T"
        '
        'TanburiCemilBeyToolStripMenuItem
        '
        Me.TanburiCemilBeyToolStripMenuItem.Name = "TanburiCemilBeyToolStripMenuItem"
        Me.TanburiCemilBeyToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TanburiCemilBeyToolStripMenuItem.Text = "Tanburi Cemil Bey"
        '
        'TevfikFikretToolStripMenuItem
        '
        Me.TevfikFikretToolStripMenuItem.Name = "TevfikFikretToolStripMenuItem"
        Me.TevfikFikretToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TevfikFikretToolStripMenuItem.Text = "Tevfik Fikret"
        '
        'TimurToolStripMenuItem
        '
        Me.TimurToolStripMenuItem.Name = "TimurToolStripMenuItem"
        Me.TimurToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TimurToolStripMenuItem.Text = "Timur"
        '
        'TuğrulBeyToolStripMenuItem
        '
        Me.TuğrulBeyToolStripMenuItem.Name = "TuğrulBeyToolStripMenuItem"
        Me.TuğrulBeyToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TuğrulBeyToolStripMenuItem.Text = "Tuğrul Bey"
        '
        'TurgutReisToolStripMenuItem
        '
        Me.TurgutReisToolStripMenuItem.Name = "TurgutReisToolStripMenuItem"
        Me.TurgutReisToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TurgutReisToolStripMenuItem.Text = "Turgut Reis"
        '
        'UToolStripMenuItem
        '
        Me.UToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UlubatlıHasanToolStripMenuItem, Me.UluğBeyToolStripMenuItem, Me.UmurBeyToolStripMenuItem})
        Me.UToolStripMenuItem.Name = "UToolStripMenuItem"
        Me.UToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.UToolStripMenuItem.Text = "U"
        '
        'UlubatlıHasanToolStripMenuItem
        '
        Me.UlubatlıHasanToolStripMenuItem.Name = "UlubatlıHasanToolStripMenuItem"
        Me.UlubatlıHasanToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.UlubatlıHasanToolStripMenuItem.Text = "Ulubatlı Hasan"
        '
        'UluğBeyToolStripMenuItem
        '
        Me.UluğBeyToolStripMenuItem.Name = "UluğBeyToolStripMenuItem"
        Me.UluğBeyToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.UluğBeyToolStripMenuItem.Text = "Uluğ Bey"
        '
        'UmurBeyToolStripMenuItem
        '
        Me.UmurBeyToolStripMenuItem.Name = "UmurBeyToolStripMenuItem"
        Me.UmurBeyToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.UmurBeyToolStripMenuItem.Text = "Umur Bey"
        '
        'ÜToolStripMenuItem
        '
        Me.ÜToolStripMenuItem.Name = "ÜToolStripMenuItem"
        Me.ÜToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ÜToolStripMenuItem.Text = "Ü"
        '
        'VToolStripMenuItem
        '
        Me.VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VeledÇelebiToolStripMenuItem, Me.VezirTonyukukToolStripMenuItem})
        Me.VToolStripMenuItem.Name = "VToolStripMenuItem"
        Me.VToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.VToolStripMenuItem.Text = "V"
        '
        'VeledÇelebiToolStripMenuItem
        '
        Me.VeledÇelebiToolStripMenuItem.Name = "VeledÇelebiToolStripMenuItem"
        Me.VeledÇelebiToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.VeledÇelebiToolStripMenuItem.Text = "Veled Çelebi"
        '
        'VezirTonyukukToolStripMenuItem
        '
        Me.VezirTonyukukToolStripMenuItem.Name = "VezirTonyukukToolStripMenuItem"
        Me.VezirTonyukukToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.VezirTonyukukToolStripMenuItem.Text = "Vezir Tonyukuk"
        '
        'YToolStripMenuItem
        '
        Me.YToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YahyaKemalBayatlıToolStripMenuItem, Me.YaşarDoğuToolStripMenuItem, Me.YavuzSultanSelimToolStripMenuItem, Me.YollugTiginToolStripMenuItem, Me.YunusEmreToolStripMenuItem, Me.YusufAkçuraToolStripMenuItem, Me.YusufHasHacibToolStripMenuItem})
        Me.YToolStripMenuItem.Name = "YToolStripMenuItem"
        Me.YToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.YToolStripMenuItem.Text = "Y"
        '
        'YahyaKemalBayatlıToolStripMenuItem
        '
        Me.YahyaKemalBayatlıToolStripMenuItem.Name = "YahyaKemalBayatlıToolStripMenuItem"
        Me.YahyaKemalBayatlıToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.YahyaKemalBayatlıToolStripMenuItem.Text = "Yahya Kemal Beyatlı"
        '
        'YaşarDoğuToolStripMenuItem
        '
        Me.YaşarDoğuToolStripMenuItem.Name = "YaşarDoğuToolStripMenuItem"
        Me.YaşarDoğuToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.YaşarDoğuToolStripMenuItem.Text = "Yaşar Doğu"
        '
        'YavuzSultanSelimToolStripMenuItem
        '
        Me.YavuzSultanSelimToolStripMenuItem.Name = "YavuzSultanSelimToolStripMenuItem"
        Me.YavuzSultanSelimToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.YavuzSultanSelimToolStripMenuItem.Text = "Yavuz Sultan Selim"
        '
        'YollugTiginToolStripMenuItem
        '
        Me.YollugTiginToolStripMenuItem.Name = "YollugTiginToolStripMenuItem"
        Me.YollugTiginToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.YollugTiginToolStripMenuItem.Text = "Yollug Tigin"
        '
        'YunusEmreToolStripMenuItem
        '
        Me.YunusEmreToolStripMenuItem.Name = "YunusEmreToolStripMenuItem"
        Me.YunusEmreToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.YunusEmreToolStripMenuItem.Text = "Yunus Emre"
        '
        'YusufAkçuraToolStripMenuItem
        '
        Me.YusufAkçuraToolStripMenuItem.Name = "YusufAkçuraToolStripMenuItem"
        Me.YusufAkçuraToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.YusufAkçuraToolStripMenuItem.Text = "Yusuf Akçura"
        '
        'YusufHasHacibToolStripMenuItem
        '
        Me.YusufHasHacibToolStripMenuItem.Name = "YusufHasHacibToolStripMenuItem"
        Me.YusufHasHacibToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.YusufHasHacibToolStripMenuItem.Text = "Yusuf Has Hacib"
        '
        'ZToolStripMenuItem
        '
        Me.ZToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZiyaGökalpToolStripMenuItem})
        Me.ZToolStripMenuItem.Name = "ZToolStripMenuItem"
        Me.ZToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ZToolStripMenuItem.Text = "Z"
        '
        'ZiyaGökalpToolStripMenuItem
        '
        Me.ZiyaGökalpToolStripMenuItem.Name = "ZiyaGökalpToolStripMenuItem"
        Me.ZiyaGökalpToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ZiyaGökalpToolStripMenuItem.Text = "Ziya Gökalp"
        '
        'TürklToolStripMenuItem
        '
        Me.TürklToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BüyükTürkEserleriToolStripMenuItem, Me.TürkToolStripMenuItem, Me.TürkMüziğiToolStripMenuItem, Me.TürkMutfağıToolStripMenuItem, Me.TürkEdebiyatıToolStripMenuItem, Me.TürkDestanlarıToolStripMenuItem, Me.DedeKorkutHikayeleriToolStripMenuItem, Me.TürklerdeBilimToolStripMenuItem, Me.TürklerdeDenizcilikToolStripMenuItem, Me.İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem, Me.İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem, Me.TürklerVeİslâmiyetToolStripMenuItem, Me.TürkEviToolStripMenuItem, Me.TürkHamamıToolStripMenuItem, Me.EskiTürkGelenekleriToolStripMenuItem, Me.EskiTürklerdeTanrıİnancıToolStripMenuItem, Me.TürklerdeBayrakToolStripMenuItem, Me.TürklerdeAskerlikToolStripMenuItem, Me.TürklerdeOkçulukToolStripMenuItem, Me.NevruzToolStripMenuItem, Me.GüreşSporuToolStripMenuItem, Me.KaragözİleHacivatOyunuToolStripMenuItem, Me.NasreddinHocaFıkralarıToolStripMenuItem, Me.CiritOyunuToolStripMenuItem, Me.KılıçKalkanOyunuToolStripMenuItem, Me.KımızToolStripMenuItem})
        Me.TürklToolStripMenuItem.Name = "TürklToolStripMenuItem"
        Me.TürklToolStripMenuItem.Size = New System.Drawing.Size(149, 20)
        Me.TürklToolStripMenuItem.Text = "Türklerde Kültür-Medeniyet"
        '
        'BüyükTürkEserleriToolStripMenuItem
        '
        Me.BüyükTürkEserleriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GökMedreseToolStripMenuItem, Me.İshakpaşaSarayıToolStripMenuItem, Me.OrhunKitaToolStripMenuItem, Me.SelimiyeCamiiToolStripMenuItem, Me.SultanahmetCamiToolStripMenuItem, Me.TacMahalToolStripMenuItem, Me.TopkapıSarayıToolStripMenuItem})
        Me.BüyükTürkEserleriToolStripMenuItem.Name = "BüyükTürkEserleriToolStripMenuItem"
        Me.BüyükTürkEserleriToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.BüyükTürkEserleriToolStripMenuItem.Text = "Büyük Türk Eserleri"
        '
        'GökMedreseToolStripMenuItem
        '
        Me.GökMedreseToolStripMenuItem.Name = "GökMedreseToolStripMenuItem"
        Me.GökMedreseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.GökMedreseToolStripMenuItem.Text = "Gök Medrese"
        '
        'İshakpaşaSarayıToolStripMenuItem
        '
        Me.İshakpaşaSarayıToolStripMenuItem.Name = "İshakpaşaSarayıToolStripMenuItem"
        Me.İshakpaşaSarayıToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.İshakpaşaSarayıToolStripMenuItem.Text = "İshak Paşa Sarayı"
        '
        'OrhunKitaToolStripMenuItem
        '
        Me.OrhunKitaToolStripMenuItem.Name = "OrhunKitaToolStripMenuItem"
        Me.OrhunKitaToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OrhunKitaToolStripMenuItem.Text = "Orhun Kitâbeleri"
        '
        'SelimiyeCamiiToolStripMenuItem
        '
        Me.SelimiyeCamiiToolStripMenuItem.Name = "SelimiyeCamiiToolStripMenuItem"
        Me.SelimiyeCamiiToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SelimiyeCamiiToolStripMenuItem.Text = "Selimiye Camii"
        '
        'SultanahmetCamiToolStripMenuItem
        '
        Me.SultanahmetCamiToolStripMenuItem.Name = "SultanahmetCamiToolStripMenuItem"
        Me.SultanahmetCamiToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SultanahmetCamiToolStripMenuItem.Text = "Sultanahmet Cami"
        '
        'TacMahalToolStripMenuItem
        '
        Me.TacMahalToolStripMenuItem.Name = "TacMahalToolStripMenuItem"
        Me.TacMahalToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.TacMahalToolStripMenuItem.Text = "Tac Mahal"
        '
        'TopkapıSarayıToolStripMenuItem
        '
        Me.TopkapıSarayıToolStripMenuItem.Name = "TopkapıSarayıToolStripMenuItem"
        Me.TopkapıSarayıToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.TopkapıSarayıToolStripMenuItem.Text = "Topkapı Sarayı"
        '
        'TürkToolStripMenuItem
        '
        Me.TürkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürklerdeÇiniSanatıToolStripMenuItem, Me.TürklerdeToolStripMenuItem, Me.TürklerdeHalıSanatıToolStripMenuItem, Me.TürklerdeHatSanatıToolStripMenuItem, Me.TürklerdeMinyatürSantıToolStripMenuItem, Me.TürklerdeTezhipSanatıToolStripMenuItem})
        Me.TürkToolStripMenuItem.Name = "TürkToolStripMenuItem"
        Me.TürkToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürkToolStripMenuItem.Text = "Türk Sanatları"
        '
        'TürklerdeÇiniSanatıToolStripMenuItem
        '
        Me.TürklerdeÇiniSanatıToolStripMenuItem.Name = "TürklerdeÇiniSanatıToolStripMenuItem"
        Me.TürklerdeÇiniSanatıToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TürklerdeÇiniSanatıToolStripMenuItem.Text = "Türklerde Çini Sanatı"
        '
        'TürklerdeToolStripMenuItem
        '
        Me.TürklerdeToolStripMenuItem.Name = "TürklerdeToolStripMenuItem"
        Me.TürklerdeToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TürklerdeToolStripMenuItem.Text = "Türklerde Ebru Sanatı"
        '
        'TürklerdeHalıSanatıToolStripMenuItem
        '
        Me.TürklerdeHalıSanatıToolStripMenuItem.Name = "TürklerdeHalıSanatıToolStripMenuItem"
        Me.TürklerdeHalıSanatıToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TürklerdeHalıSanatıToolStripMenuItem.Text = "Türklerde Halı Sanatı"
        '
        'TürklerdeHatSanatıToolStripMenuItem
        '
        Me.TürklerdeHatSanatıToolStripMenuItem.Name = "TürklerdeHatSanatıToolStripMenuItem"
        Me.TürklerdeHatSanatıToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TürklerdeHatSanatıToolStripMenuItem.Text = "Türklerde Hat Sanatı"
        '
        'TürklerdeMinyatürSantıToolStripMenuItem
        '
        Me.TürklerdeMinyatürSantıToolStripMenuItem.Name = "TürklerdeMinyatürSantıToolStripMenuItem"
        Me.TürklerdeMinyatürSantıToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TürklerdeMinyatürSantıToolStripMenuItem.Text = "Türklerde Minyatür Sanatı"
        '
        'TürklerdeTezhipSanatıToolStripMenuItem
        '
        Me.TürklerdeTezhipSanatıToolStripMenuItem.Name = "TürklerdeTezhipSanatıToolStripMenuItem"
        Me.TürklerdeTezhipSanatıToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TürklerdeTezhipSanatıToolStripMenuItem.Text = "Türklerde Tezhip Sanatı"
        '
        'TürkMüziğiToolStripMenuItem
        '
        Me.TürkMüziğiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürkMüziğiTarihiToolStripMenuItem, Me.TürkMüziğiÇalgılarıToolStripMenuItem, Me.MehterToolStripMenuItem})
        Me.TürkMüziğiToolStripMenuItem.Name = "TürkMüziğiToolStripMenuItem"
        Me.TürkMüziğiToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürkMüziğiToolStripMenuItem.Text = "Türk Müziği"
        '
        'TürkMüziğiTarihiToolStripMenuItem
        '
        Me.TürkMüziğiTarihiToolStripMenuItem.Name = "TürkMüziğiTarihiToolStripMenuItem"
        Me.TürkMüziğiTarihiToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.TürkMüziğiTarihiToolStripMenuItem.Text = "Türk Müziği Tarihi"
        '
        'TürkMüziğiÇalgılarıToolStripMenuItem
        '
        Me.TürkMüziğiÇalgılarıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BağlamaToolStripMenuItem, Me.KânunToolStripMenuItem, Me.KemanToolStripMenuItem, Me.KemençeToolStripMenuItem, Me.KopuzToolStripMenuItem, Me.KudümToolStripMenuItem, Me.LâvtaToolStripMenuItem, Me.NeyToolStripMenuItem, Me.TanburToolStripMenuItem, Me.UdToolStripMenuItem})
        Me.TürkMüziğiÇalgılarıToolStripMenuItem.Name = "TürkMüziğiÇalgılarıToolStripMenuItem"
        Me.TürkMüziğiÇalgılarıToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.TürkMüziğiÇalgılarıToolStripMenuItem.Text = "Türk Müziği Çalgıları"
        '
        'BağlamaToolStripMenuItem
        '
        Me.BağlamaToolStripMenuItem.Name = "BağlamaToolStripMenuItem"
        Me.BağlamaToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.BağlamaToolStripMenuItem.Text = "Bağlama"
        '
        'KânunToolStripMenuItem
        '
        Me.KânunToolStripMenuItem.Name = "KânunToolStripMenuItem"
        Me.KânunToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.KânunToolStripMenuItem.Text = "Kânun"
        '
        'KemanToolStripMenuItem
        '
        Me.KemanToolStripMenuItem.Name = "KemanToolStripMenuItem"
        Me.KemanToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.KemanToolStripMenuItem.Text = "Keman"
        '
        'KemençeToolStripMenuItem
        '
        Me.KemençeToolStripMenuItem.Name = "KemençeToolStripMenuItem"
        Me.KemençeToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.KemençeToolStripMenuItem.Text = "Kemençe"
        '
        'KopuzToolStripMenuItem
        '
        Me.KopuzToolStripMenuItem.Name = "KopuzToolStripMenuItem"
        Me.KopuzToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.KopuzToolStripMenuItem.Text = "Kopuz"
        '
        'KudümToolStripMenuItem
        '
        Me.KudümToolStripMenuItem.Name = "KudümToolStripMenuItem"
        Me.KudümToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.KudümToolStripMenuItem.Text = "Kudüm"
        '
        'LâvtaToolStripMenuItem
        '
        Me.LâvtaToolStripMenuItem.Name = "LâvtaToolStripMenuItem"
        Me.LâvtaToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.LâvtaToolStripMenuItem.Text = "Lâvta"
        '
        'NeyToolStripMenuItem
        '
        Me.NeyToolStripMenuItem.Name = "NeyToolStripMenuItem"
        Me.NeyToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.NeyToolStripMenuItem.Text = "Ney"
        '
        'TanburToolStripMenuItem
        '
        Me.TanburToolStripMenuItem.Name = "TanburToolStripMenuItem"
        Me.TanburToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.TanburToolStripMenuItem.Text = "Tanbur"
        '
        'UdToolStripMenuItem
        '
        Me.UdToolStripMenuItem.Name = "UdToolStripMenuItem"
        Me.UdToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.UdToolStripMenuItem.Text = "Ud"
        '
        'MehterToolStripMenuItem
        '
        Me.MehterToolStripMenuItem.Name = "MehterToolStripMenuItem"
        Me.MehterToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.MehterToolStripMenuItem.Text = "Mehter"
        '
        'TürkMutfağıToolStripMenuItem
        '
        Me.TürkMutfağıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürkMutfakKültürüToolStripMenuItem, Me.TürkKahvesiToolStripMenuItem, Me.KebapToolStripMenuItem, Me.BaklavaToolStripMenuItem, Me.LokumToolStripMenuItem})
        Me.TürkMutfağıToolStripMenuItem.Name = "TürkMutfağıToolStripMenuItem"
        Me.TürkMutfağıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürkMutfağıToolStripMenuItem.Text = "Türk Mutfağı"
        '
        'TürkMutfakKültürüToolStripMenuItem
        '
        Me.TürkMutfakKültürüToolStripMenuItem.Name = "TürkMutfakKültürüToolStripMenuItem"
        Me.TürkMutfakKültürüToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.TürkMutfakKültürüToolStripMenuItem.Text = "Türk Mutfak Kültürü"
        '
        'TürkKahvesiToolStripMenuItem
        '
        Me.TürkKahvesiToolStripMenuItem.Name = "TürkKahvesiToolStripMenuItem"
        Me.TürkKahvesiToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.TürkKahvesiToolStripMenuItem.Text = "Türk Kahvesi"
        '
        'KebapToolStripMenuItem
        '
        Me.KebapToolStripMenuItem.Name = "KebapToolStripMenuItem"
        Me.KebapToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.KebapToolStripMenuItem.Text = "Kebap"
        '
        'BaklavaToolStripMenuItem
        '
        Me.BaklavaToolStripMenuItem.Name = "BaklavaToolStripMenuItem"
        Me.BaklavaToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.BaklavaToolStripMenuItem.Text = "Baklava"
        '
        'LokumToolStripMenuItem
        '
        Me.LokumToolStripMenuItem.Name = "LokumToolStripMenuItem"
        Me.LokumToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.LokumToolStripMenuItem.Text = "Lokum"
        '
        'TürkEdebiyatıToolStripMenuItem
        '
        Me.TürkEdebiyatıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem, Me.İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem, Me.ModernTürkEdebiyatıToolStripMenuItem})
        Me.TürkEdebiyatıToolStripMenuItem.Name = "TürkEdebiyatıToolStripMenuItem"
        Me.TürkEdebiyatıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürkEdebiyatıToolStripMenuItem.Text = "Türk Edebiyatı"
        '
        'İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem
        '
        Me.İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem.Name = "İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem"
        Me.İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem.Text = "İslamiyet Öncesi Türk Edebiyatı"
        '
        'İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem
        '
        Me.İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem.Name = "İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem"
        Me.İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem.Text = "İslamiyet Sonrası Türk Edebiyatı"
        '
        'ModernTürkEdebiyatıToolStripMenuItem
        '
        Me.ModernTürkEdebiyatıToolStripMenuItem.Name = "ModernTürkEdebiyatıToolStripMenuItem"
        Me.ModernTürkEdebiyatıToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.ModernTürkEdebiyatıToolStripMenuItem.Text = "Modern Türk Edebiyatı"
        '
        'TürkDestanlarıToolStripMenuItem
        '
        Me.TürkDestanlarıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlpErTungaDestanıToolStripMenuItem, Me.AltayYaratılışDestanlarıToolStripMenuItem, Me.BozkurtDestanıToolStripMenuItem, Me.ErgenekonDestanıToolStripMenuItem, Me.GöçDestanıToolStripMenuItem, Me.KarcaBeyDestanıToolStripMenuItem, Me.KöroğluDestanıToolStripMenuItem, Me.ManasDestanıToolStripMenuItem, Me.MeteDestanıToolStripMenuItem, Me.OğuzKağanToolStripMenuItem, Me.SatukBuğraHanDestanıToolStripMenuItem, Me.ŞuDestanıToolStripMenuItem, Me.TüreyişDestanıToolStripMenuItem, Me.YaratılışDestanıToolStripMenuItem})
        Me.TürkDestanlarıToolStripMenuItem.Name = "TürkDestanlarıToolStripMenuItem"
        Me.TürkDestanlarıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.TürkDestanlarıToolStripMenuItem.Text = "Türk Destanları"
        '
        'AlpErTungaDestanıToolStripMenuItem
        '
        Me.AlpErTungaDestanıToolStripMenuItem.Name = "AlpErTungaDestanıToolStripMenuItem"
        Me.AlpErTungaDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AlpErTungaDestanıToolStripMenuItem.Text = "Alp Er Tunga Destanı"
        '
        'AltayYaratılışDestanlarıToolStripMenuItem
        '
        Me.AltayYaratılışDestanlarıToolStripMenuItem.Name = "AltayYaratılışDestanlarıToolStripMenuItem"
        Me.AltayYaratılışDestanlarıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AltayYaratılışDestanlarıToolStripMenuItem.Text = "Altay Yaratılış Destanları"
        '
        'BozkurtDestanıToolStripMenuItem
        '
        Me.BozkurtDestanıToolStripMenuItem.Name = "BozkurtDestanıToolStripMenuItem"
        Me.BozkurtDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.BozkurtDestanıToolStripMenuItem.Text = "Bozkurt Destanı"
        '
        'ErgenekonDestanıToolStripMenuItem
        '
        Me.ErgenekonDestanıToolStripMenuItem.Name = "ErgenekonDestanıToolStripMenuItem"
        Me.ErgenekonDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ErgenekonDestanıToolStripMenuItem.Text = "Ergenekon Destanı"
        '
        'GöçDestanıToolStripMenuItem
        '
        Me.GöçDestanıToolStripMenuItem.Name = "GöçDestanıToolStripMenuItem"
        Me.GöçDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.GöçDestanıToolStripMenuItem.Text = "Göç Destanı"
        '
        'KarcaBeyDestanıToolStripMenuItem
        '
        Me.KarcaBeyDestanıToolStripMenuItem.Name = "KarcaBeyDestanıToolStripMenuItem"
        Me.KarcaBeyDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.KarcaBeyDestanıToolStripMenuItem.Text = "Karca Bey Destanı"
        '
        'KöroğluDestanıToolStripMenuItem
        '
        Me.KöroğluDestanıToolStripMenuItem.Name = "KöroğluDestanıToolStripMenuItem"
        Me.KöroğluDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.KöroğluDestanıToolStripMenuItem.Text = "Köroğlu Destanı"
        '
        'ManasDestanıToolStripMenuItem
        '
        Me.ManasDestanıToolStripMenuItem.Name = "ManasDestanıToolStripMenuItem"
        Me.ManasDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ManasDestanıToolStripMenuItem.Text = "Manas Destanı"
        '
        'MeteDestanıToolStripMenuItem
        '
        Me.MeteDestanıToolStripMenuItem.Name = "MeteDestanıToolStripMenuItem"
        Me.MeteDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.MeteDestanıToolStripMenuItem.Text = "Mete Destanı"
        '
        'OğuzKağanToolStripMenuItem
        '
        Me.OğuzKağanToolStripMenuItem.Name = "OğuzKağanToolStripMenuItem"
        Me.OğuzKağanToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.OğuzKağanToolStripMenuItem.Text = "Oğuz Kağan Destanı"
        '
        'SatukBuğraHanDestanıToolStripMenuItem
        '
        Me.SatukBuğraHanDestanıToolStripMenuItem.Name = "SatukBuğraHanDestanıToolStripMenuItem"
        Me.SatukBuğraHanDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SatukBuğraHanDestanıToolStripMenuItem.Text = "Satuk Buğra Han Destanı"
        '
        'ŞuDestanıToolStripMenuItem
        '
        Me.ŞuDestanıToolStripMenuItem.Name = "ŞuDestanıToolStripMenuItem"
        Me.ŞuDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ŞuDestanıToolStripMenuItem.Text = "Şu Destanı"
        '
        'TüreyişDestanıToolStripMenuItem
        '
        Me.TüreyişDestanıToolStripMenuItem.Name = "TüreyişDestanıToolStripMenuItem"
        Me.TüreyişDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.TüreyişDestanıToolStripMenuItem.Text = "Türeyiş Destanı"
        '
        'YaratılışDestanıToolStripMenuItem
        '
        Me.YaratılışDestanıToolStripMenuItem.Name = "YaratılışDestanıToolStripMenuItem"
        Me.YaratılışDestanıToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.YaratılışDestanıToolStripMenuItem.Text = "Yaratılış Destanı"
        '
        'DedeKorkutHikayeleriToolStripMenuItem
        '
        Me.DedeKorkutHikayeleriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GirişToolStripMenuItem, Me.DirseHanOğluBoğaçHanDestanıToolStripMenuItem, Me.SalurKaznınToolStripMenuItem, Me.KamPüreninToolStripMenuItem, Me.KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem, Me.DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem, Me.KanglıKocaToolStripMenuItem, Me.KazılıkKocaOğluYigenekDestanıToolStripMenuItem, Me.BasatınTepegözüÖldürdüğüDestanToolStripMenuItem, Me.BegilOğluEmreninDestanıToolStripMenuItem, Me.UşunKocaOğluSeToolStripMenuItem, Me.SalurKazanEsirOlupToolStripMenuItem, Me.DışOğuzunToolStripMenuItem})
        Me.DedeKorkutHikayeleriToolStripMenuItem.Name = "DedeKorkutHikayeleriToolStripMenuItem"
        Me.DedeKorkutHikayeleriToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.DedeKorkutHikayeleriToolStripMenuItem.Text = "Dede Korkut Hikayeleri"
        '
        'GirişToolStripMenuItem
        '
        Me.GirişToolStripMenuItem.Name = "GirişToolStripMenuItem"
        Me.GirişToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.GirişToolStripMenuItem.Text = "Giriş"
        '
        'DirseHanOğluBoğaçHanDestanıToolStripMenuItem
        '
        Me.DirseHanOğluBoğaçHanDestanıToolStripMenuItem.Name = "DirseHanOğluBoğaçHanDestanıToolStripMenuItem"
        Me.DirseHanOğluBoğaçHanDestanıToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.DirseHanOğluBoğaçHanDestanıToolStripMenuItem.Text = "Dirse Han Oğlu Boğaç Han Destanı"
        '
        'SalurKaznınToolStripMenuItem
        '
        Me.SalurKaznınToolStripMenuItem.Name = "SalurKaznınToolStripMenuItem"
        Me.SalurKaznınToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.SalurKaznınToolStripMenuItem.Text = "Salur Kazan'ın Evinin Yağmalandığı Destan"
        '
        'KamPüreninToolStripMenuItem
        '
        Me.KamPüreninToolStripMenuItem.Name = "KamPüreninToolStripMenuItem"
        Me.KamPüreninToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.KamPüreninToolStripMenuItem.Text = "Kam Püre'nin Oğlu Bamsı Beyrek Destanı"
        '
        'KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem
        '
        Me.KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem.Name = "KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem"
        Me.KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
        Me.KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem.Text = "Kazan Bey Oğlu Uruz Bey'in Esir Olduğu Destan"
        '
        'DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem
        '
        Me.DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem.Name = "DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem"
        Me.DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem.Size = New System.Drawing.Size(351, 22)
    End Sub

End Class
