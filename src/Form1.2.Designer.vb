Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'YavuzunZerafetiToolStripMenuItem
        '
        Me.YavuzunZerafetiToolStripMenuItem.Text = "Yavuz'un Zerafeti"
        '
        'TürkGibiToolStripMenuItem
        '
        Me.TürkGibiToolStripMenuItem.Name = "TürkGibiToolStripMenuItem"
        Me.TürkGibiToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.TürkGibiToolStripMenuItem.Text = "Türk Gibi Kuvvetli!"
        '
        'KanunininMektubuToolStripMenuItem
        '
        Me.KanunininMektubuToolStripMenuItem.Name = "KanunininMektubuToolStripMenuItem"
        Me.KanunininMektubuToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.KanunininMektubuToolStripMenuItem.Text = "Kanuni'nin Mektubu"
        '
        'SanaEmrediyorumToolStripMenuItem
        '
        Me.SanaEmrediyorumToolStripMenuItem.Name = "SanaEmrediyorumToolStripMenuItem"
        Me.SanaEmrediyorumToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.SanaEmrediyorumToolStripMenuItem.Text = "Sana Emrediyorum!"
        '
        'OsmanGâzininMirasıToolStripMenuItem
        '
        Me.OsmanGâzininMirasıToolStripMenuItem.Name = "OsmanGâzininMirasıToolStripMenuItem"
        Me.OsmanGâzininMirasıToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.OsmanGâzininMirasıToolStripMenuItem.Text = "Osman Gâzi'nin Mirası"
        '
        'BizSeniUyanıkBilirdikToolStripMenuItem
        '
        Me.BizSeniUyanıkBilirdikToolStripMenuItem.Name = "BizSeniUyanıkBilirdikToolStripMenuItem"
        Me.BizSeniUyanıkBilirdikToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.BizSeniUyanıkBilirdikToolStripMenuItem.Text = "Biz Seni Uyanık Bilirdik"
        '
        'OsmanGâzininVasiyetiToolStripMenuItem
        '
        Me.OsmanGâzininVasiyetiToolStripMenuItem.Name = "OsmanGâzininVasiyetiToolStripMenuItem"
        Me.OsmanGâzininVasiyetiToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.OsmanGâzininVasiyetiToolStripMenuItem.Text = "Osman Gâzi'nin Vasiyeti"
        '
        'TürkiyeninBMyeGirişiToolStripMenuItem
        '
        Me.TürkiyeninBMyeGirişiToolStripMenuItem.Name = "TürkiyeninBMyeGirişiToolStripMenuItem"
        Me.TürkiyeninBMyeGirişiToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.TürkiyeninBMyeGirişiToolStripMenuItem.Text = "Türkiye'nin BM'ye Girişi"
        '
        'BenFatihAyağaKalkToolStripMenuItem
        '
        Me.BenFatihAyağaKalkToolStripMenuItem.Name = "BenFatihAyağaKalkToolStripMenuItem"
        Me.BenFatihAyağaKalkToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.BenFatihAyağaKalkToolStripMenuItem.Text = "Ben Fatih, Ayağa Kalk!"
        '
        'SultanIMuradınDuasıToolStripMenuItem
        '
        Me.SultanIMuradınDuasıToolStripMenuItem.Name = "SultanIMuradınDuasıToolStripMenuItem"
        Me.SultanIMuradınDuasıToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.SultanIMuradınDuasıToolStripMenuItem.Text = "Sultan I.Murad'ın Duası"
        '
        'FatihveKazıklıVoyvodaToolStripMenuItem
        '
        Me.FatihveKazıklıVoyvodaToolStripMenuItem.Name = "FatihveKazıklıVoyvodaToolStripMenuItem"
        Me.FatihveKazıklıVoyvodaToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.FatihveKazıklıVoyvodaToolStripMenuItem.Text = "Fatih ve Kazıklı Voyvoda"
        '
        'SenSelimiNeZannettinToolStripMenuItem
        '
        Me.SenSelimiNeZannettinToolStripMenuItem.Name = "SenSelimiNeZannettinToolStripMenuItem"
        Me.SenSelimiNeZannettinToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.SenSelimiNeZannettinToolStripMenuItem.Text = "Sen Selim'i Ne Zannettin!"
        '
        'KararVerebilmeYeteneğiToolStripMenuItem
        '
        Me.KararVerebilmeYeteneğiToolStripMenuItem.Name = "KararVerebilmeYeteneğiToolStripMenuItem"
        Me.KararVerebilmeYeteneğiToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.KararVerebilmeYeteneğiToolStripMenuItem.Text = "Karar Verebilme Yeteneği"
        '
        'BirTürkDünyayaBedeldirToolStripMenuItem
        '
        Me.BirTürkDünyayaBedeldirToolStripMenuItem.Name = "BirTürkDünyayaBedeldirToolStripMenuItem"
        Me.BirTürkDünyayaBedeldirToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.BirTürkDünyayaBedeldirToolStripMenuItem.Text = "Bir Türk Dünyaya Bedeldir"
        '
        'SeniKanunaŞikayetEderizToolStripMenuItem
        '
        Me.SeniKanunaŞikayetEderizToolStripMenuItem.Name = "SeniKanunaŞikayetEderizToolStripMenuItem"
        Me.SeniKanunaŞikayetEderizToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.SeniKanunaŞikayetEderizToolStripMenuItem.Text = "Seni Kanuna Şikayet Ederiz..."
        '
        'BuDevletÖyleBirDevlettirKiToolStripMenuItem
        '
        Me.BuDevletÖyleBirDevlettirKiToolStripMenuItem.Name = "BuDevletÖyleBirDevlettirKiToolStripMenuItem"
        Me.BuDevletÖyleBirDevlettirKiToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.BuDevletÖyleBirDevlettirKiToolStripMenuItem.Text = "Bu Devlet Öyle Bir Devlettir ki..."
        '
        'TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem
        '
        Me.TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem.Name = "TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem"
        Me.TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem.Text = "Tıraş Edilen Sakal Daha Gür Çıkar"
        '
        'KaralarTükendiSuyaSürdükAtToolStripMenuItem
        '
        Me.KaralarTükendiSuyaSürdükAtToolStripMenuItem.Name = "KaralarTükendiSuyaSürdükAtToolStripMenuItem"
        Me.KaralarTükendiSuyaSürdükAtToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.KaralarTükendiSuyaSürdükAtToolStripMenuItem.Text = "Karalar Tükendi, Suya Sürdük At..."
        '
        'MekkeveMedineninHizmetçisiyimToolStripMenuItem
        '
        Me.MekkeveMedineninHizmetçisiyimToolStripMenuItem.Name = "MekkeveMedineninHizmetçisiyimToolStripMenuItem"
        Me.MekkeveMedineninHizmetçisiyimToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.MekkeveMedineninHizmetçisiyimToolStripMenuItem.Text = "Mekke ve Medine'nin Hizmetçisiyim"
        '
        'ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem
        '
        Me.ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem.Name = "ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem"
        Me.ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem.Text = "Çiçi Yabgu'nun Çin Kayıtlarındaki Sözleri"
        '
        'KampusToolStripMenuItem
        '
        Me.KampusToolStripMenuItem.Name = "KampusToolStripMenuItem"
        Me.KampusToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.KampusToolStripMenuItem.Text = "Kampus Mauriakus Savaşı ve İtalya Seferi"
        '
        'İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem
        '
        Me.İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem.Name = "İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem"
        Me.İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem.Text = "İstemi Kağan'ın Bizans Elçisine Verdiği Cevap"
        '
        'KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem
        '
        Me.KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem.Name = "KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem"
        Me.KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem.Text = "Kanuni'nin Belgrad Kadısı'na Gönderdiği Ferman"
        '
        'BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem
        '
        Me.BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem.Name = "BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem"
        Me.BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem.Text = "Baykuştan Pervamız Yok, Biz Şahinler Sürüsüyüz!"
        '
        'İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem
        '
        Me.İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem.Name = "İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem"
        Me.İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem.Text = "İşbara Kağan'ın Çin İmparatoru'na Yazdığı Mektup"
        '
        'İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem
        '
        Me.İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem.Name = "İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem"
        Me.İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem.Text = "İslam Askerini İsyana Teşvik Etmenin Cezası Nedir?"
        '
        'OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem
        '
        Me.OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem.Name = "OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem"
        Me.OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem.Text = "Oğuz Han'ın Çin İmparatoru'na Yazdığı Mektupta Türkler"
        '
        'ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem
        '
        Me.ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem.Name = "ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem"
        Me.ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem.Size = New System.Drawing.Size(363, 22)
        Me.ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem.Text = "Âlimin Atının Ayağından Sıçrayan Çamur Bizim İçin Şereftir!"
        '
        'KutadguBiligdeTöreToolStripMenuItem
        '
        Me.KutadguBiligdeTöreToolStripMenuItem.Name = "KutadguBiligdeTöreToolStripMenuItem"
        Me.KutadguBiligdeTöreToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.KutadguBiligdeTöreToolStripMenuItem.Text = "Kutadgu Bilig'de Töre"
        '
        'ManasDestanınınİncelenmesiToolStripMenuItem
        '
        Me.ManasDestanınınİncelenmesiToolStripMenuItem.Name = "ManasDestanınınİncelenmesiToolStripMenuItem"
        Me.ManasDestanınınİncelenmesiToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.ManasDestanınınİncelenmesiToolStripMenuItem.Text = "Manas Destanı'nın İncelenmesi"
        '
        'PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem
        '
        Me.PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem.Name = "PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem"
        Me.PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem.Text = "Pembe İncili Kaftan (Ömer Seyfetttin)"
        '
        'TürklerEkstraToolStripMenuItem
        '
        Me.TürklerEkstraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltınElbiseliAdamToolStripMenuItem, Me.SatrançOynayanTürkOtomatıToolStripMenuItem, Me.TürkPiramitleriToolStripMenuItem, Me.TürklerVeEtrüsklerToolStripMenuItem, Me.TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem, Me.ToolStripMenuItem2, Me.MasaüstüResimleriToolStripMenuItem})
        Me.TürklerEkstraToolStripMenuItem.Name = "TürklerEkstraToolStripMenuItem"
        Me.TürklerEkstraToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.TürklerEkstraToolStripMenuItem.Text = "Türkler Ekstra"
        '
        'AltınElbiseliAdamToolStripMenuItem
        '
        Me.AltınElbiseliAdamToolStripMenuItem.Name = "AltınElbiseliAdamToolStripMenuItem"
        Me.AltınElbiseliAdamToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.AltınElbiseliAdamToolStripMenuItem.Text = "Altın Elbiseli Adam"
        '
        'SatrançOynayanTürkOtomatıToolStripMenuItem
        '
        Me.SatrançOynayanTürkOtomatıToolStripMenuItem.Name = "SatrançOynayanTürkOtomatıToolStripMenuItem"
        Me.SatrançOynayanTürkOtomatıToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.SatrançOynayanTürkOtomatıToolStripMenuItem.Text = "Satranç Oynayan Türk Otomatı"
        '
        'TürkPiramitleriToolStripMenuItem
        '
        Me.TürkPiramitleriToolStripMenuItem.Name = "TürkPiramitleriToolStripMenuItem"
        Me.TürkPiramitleriToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.TürkPiramitleriToolStripMenuItem.Text = "Türk Piramitleri"
        '
        'TürklerVeEtrüsklerToolStripMenuItem
        '
        Me.TürklerVeEtrüsklerToolStripMenuItem.Name = "TürklerVeEtrüsklerToolStripMenuItem"
        Me.TürklerVeEtrüsklerToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.TürklerVeEtrüsklerToolStripMenuItem.Text = "Türkler ve Etrüskler"
        '
        'TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem
        '
        Me.TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem.Name = "TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem"
        Me.TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem.Text = "Türkler ve Kayıp Kıta Mu Efsanesi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(240, 6)
        '
        'MasaüstüResimleriToolStripMenuItem
        '
        Me.MasaüstüResimleriToolStripMenuItem.Name = "MasaüstüResimleriToolStripMenuItem"
        Me.MasaüstüResimleriToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.MasaüstüResimleriToolStripMenuItem.Text = "Masaüstü Resimleri"
        '
        'HakkındaToolStripMenuItem
        '
        Me.HakkındaToolStripMenuItem.Name = "HakkındaToolStripMenuItem"
        Me.HakkındaToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.HakkındaToolStripMenuItem.Text = "Hakkında"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(0, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(1025, 5)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 30)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1018, 506)
        Me.WebBrowser1.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(0, 535)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1018, 202)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(0, 534)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(1025, 5)
        Me.Button2.TabIndex = 6
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(35, 543)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(155, 543)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(275, 543)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(395, 543)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(515, 543)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 11
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(635, 543)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 12
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(755, 543)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 13
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(875, 543)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 14
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(35, 623)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 15
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(155, 623)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 16
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(275, 623)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 17
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(395, 623)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 18
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(515, 623)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 19
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(635, 623)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 20
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(755, 623)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 21
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(875, 623)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(104, 64)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 22
        Me.PictureBox17.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 30000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Türkler"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
