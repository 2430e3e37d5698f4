Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing here checks that the file exists before navigating, so a missing article shows up
    ''' only in the browser pane.
    ''' </summary>
    Private Sub İstanbulunFethiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İstanbulunFethiToolStripMenuItem.Click
        ' Every handler passes an absolute path on drive C under the WINDOWS\system32\Dbs folder.
        ' The articles must be installed at exactly these paths. The path is not built from the
        ' actual Windows folder, so an installation whose Windows directory is elsewhere is not
        ' followed. If the process runs as 32-bit on 64-bit Windows, file access to system32 is
        ' redirected to SysWOW64, so the files must be present where that process will look. The
        ' literals contain Turkish letters such as İ, ş and ğ. The source file must keep an
        ' encoding that holds them, or the paths stop matching the names on disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinin Önemli Olayları\İstanbul'un Fethi.htm")
    End Sub

    ''' <summary>
    ''' The Handles clause, not the Sub name, binds this handler to its menu item, so renaming the
    ''' Sub leaves the menu working. Renaming the menu item field means editing the Handles clause
    ''' as well, because Handles can only name a WithEvents field of this class.
    ''' </summary>
    Private Sub ÇanakkaleSavaşıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇanakkaleSavaşıToolStripMenuItem.Click
        ' Navigate only starts the load and returns straight away; the page appears later through
        ' WebBrowser1's own events. Nothing placed after this call in a handler could rely on the
        ' document being ready yet.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinin Önemli Olayları\Çanakkale Savaşı.htm")
    End Sub

    ''' <summary>
    ''' Each click reuses the single WebBrowser1 pane, so choosing another entry replaces the page
    ''' on show rather than opening a second window.
    ''' </summary>
    Private Sub TürkTarihTeziToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkTarihTeziToolStripMenuItem.Click
        ' Türk Tarih Tezi lies directly in Özel İncelemeler with no subfolder of its own, unlike
        ' the Çanakkale and İstanbul pages, which sit one level down under "Türk Tarihinin Önemli
        ' Olayları".
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarih Tezi.htm")
    End Sub

    ''' <summary>
    ''' The menu item's name runs the words together, while the file name on disk uses spaces and a
    ''' parenthesised author.
    ''' </summary>
    Private Sub TürkçülüğünEsaslarıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkçülüğünEsaslarıToolStripMenuItem.Click
        ' The space before "(Ziya Gökalp)" and both parentheses are part of the file name;
        ' dropping either one gives a different string from the name on disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türkçülüğün Esasları (Ziya Gökalp).htm")
    End Sub

    ''' <summary>
    ''' The handler name ends in "Tarihler" and capitalises "Ve", but the file is named "Tarihleri"
    ''' with a lower-case "ve". The literal has to follow the file.
    ''' </summary>
    Private Sub TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem.Click
        ' This file sits directly in Özel İncelemeler, next to Türk Tarih Tezi, rather than in a
        ' folder of its own.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Devletlerinin Kuruluş ve Yıkılış Tarihleri.htm")
    End Sub

    Private Sub TürkTarihindeGöçHareketleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkTarihindeGöçHareketleriToolStripMenuItem.Click
        ' This is one more flat entry in Özel İncelemeler; only the file name after the last
        ' backslash distinguishes it from its neighbours.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinde Göç Hareketleri.htm")
    End Sub

    Private Sub KurtuluşSavaşıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KurtuluşSavaşıToolStripMenuItem.Click
        ' This article sits in a subfolder with the same name as the page. Renaming it on disk
        ' means changing both path segments here.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Kurtuluş Savaşı\Kurtuluş Savaşı.htm")
    End Sub

    ''' <summary>
    ''' Orhun Yazısı stays directly in Özel İncelemeler, while the three inscription texts that
    ''' follow go into their own folder.
    ''' </summary>
    Private Sub OrhunYazısıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrhunYazısıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Orhun Yazısı.htm")
    End Sub

    Private Sub BilgeKağanKitâbesindeYazılanlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BilgeKağanKitâbesindeYazılanlarToolStripMenuItem.Click
        ' The three inscription articles share the folder "Orhun Kitâbeleri'nde Yazılanlar". Their
        ' file names keep the apostrophe, the circumflex and the parenthesised suffix exactly as
        ' on disk. Any of these characters dropped from the literal points at a different,
        ' nonexistent file.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Orhun Kitâbeleri'nde Yazılanlar\Bilge Kağan Kitâbesi'nde Yazılanlar (Günümüz Türkçesi ile).htm")
    End Sub

    ''' <summary>
    ''' This is the second of the three inscription pages. It sits in the same "Orhun Kitâbeleri'nde
    ''' Yazılanlar" folder, so renaming that folder means editing this literal together with the
    ''' Bilge Kağan and Vezir Tonyukuk ones.
    ''' </summary>
    Private Sub KültiginKitâbesindeYazılanlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KültiginKitâbesindeYazılanlarToolStripMenuItem.Click
        ' "Kültigin" is written as one word both in the handler name and in the file name; only
        ' the suffix "(Günümüz Türkçesi ile)" and the apostrophe had to be added to the literal.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Orhun Kitâbeleri'nde Yazılanlar\Kültigin Kitâbesi'nde Yazılanlar (Günümüz Türkçesi ile).htm")
    End Sub

    ''' <summary>
    ''' This is the third page in the shared inscription folder. Its file name keeps the same
    ''' "Kitâbesi'nde Yazılanlar (Günümüz Türkçesi ile)" tail as its two siblings.
    ''' </summary>
    Private Sub VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Orhun Kitâbeleri'nde Yazılanlar\Vezir Tonyukuk Kitâbesi'nde Yazılanlar (Günümüz Türkçesi ile).htm")
    End Sub

    Private Sub TürkKültürüVeTarihindeAtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkKültürüVeTarihindeAtToolStripMenuItem.Click
        ' As with the other articles in their own folder, both the folder and the .htm name must
        ' change together if either is renamed.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Kültürü ve Tarihinde At\Türk Kültürü ve Tarihinde At.htm")
    End Sub

    ''' <summary>
    ''' This page follows the same folder-plus-file pattern as the At article above, with "Bozkurt"
    ''' in both path segments.
    ''' </summary>
    Private Sub TürkKültürüVeTarihindeBozkurtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkKültürüVeTarihindeBozkurtToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Kültürü ve Tarihinde Bozkurt\Türk Kültürü ve Tarihinde Bozkurt.htm")
    End Sub

    ''' <summary>
    ''' The three campaign pages, İtalya, Almanya and Don-Volga, share the "Tarihi Adımlar"
    ''' subfolder. A rename of that folder touches all three literals.
    ''' </summary>
    Private Sub İtalyaSeferiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İtalyaSeferiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Tarihi Adımlar\İtalya Seferi.htm")
    End Sub

    ''' <summary>
    ''' This is the second "Tarihi Adımlar" entry; only the final file name differs from the İtalya
    ''' handler.
    ''' </summary>
    Private Sub AlmanyaSeferiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlmanyaSeferiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Tarihi Adımlar\Almanya Seferi.htm")
    End Sub

    ''' <summary>
    ''' A VB identifier cannot contain a hyphen, so the handler name is written "DonVolga" while the
    ''' file keeps "Don-Volga". The literal must keep the hyphen.
    ''' </summary>
    Private Sub DonVolgaProjesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonVolgaProjesiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Tarihi Adımlar\Don-Volga Projesi.htm")
    End Sub

    ''' <summary>
    ''' Gurur Yok begins a long run of pages under "Türk Tarihinden Yaşanmış Olaylar". Each handler
    ''' from here down to the Alimin page uses that folder, and the Tatung-Fu, Bir Türk, Karar
    ''' Verebilme and Fatih handlers further down return to it.
    ''' </summary>
    Private Sub GururYokToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GururYokToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Gurur Yok.htm")
    End Sub

    ''' <summary>
    ''' Like its neighbours, this path differs from the rest of the run only in the file name after
    ''' the "Türk Tarihinden Yaşanmış Olaylar" folder.
    ''' </summary>
    Private Sub KırBuOklarıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KırBuOklarıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Kır Bu Okları.htm")
    End Sub

    Private Sub SözüneSadıkOlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SözüneSadıkOlToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Sözüne Sadık Ol.htm")
    End Sub

    ''' <summary>
    ''' Inside a VB string literal a single quote is an ordinary character and does not start a
    ''' comment. Only a double quote would need doubling, so "Alparslan'ın" can be written as it
    ''' stands.
    ''' </summary>
    Private Sub AlparslanınDuasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlparslanınDuasıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Alparslan'ın Duası.htm")
    End Sub

    ''' <summary>
    ''' The apostrophe in "Yavuz'un" exists only in the file name, because identifiers cannot
    ''' contain one. The handler name simply runs "Yavuzun" together.
    ''' </summary>
    Private Sub YavuzunZerafetiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YavuzunZerafetiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Yavuz'un Zerafeti.htm")
    End Sub

    Private Sub TürkGibiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkGibiToolStripMenuItem.Click
        ' The file name carries an extra word ("Kuvvetli") that is not in the handler name. Look
        ' for the file under its full name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Türk Gibi Kuvvetli.htm")
    End Sub

    ''' <summary>
    ''' Two different files start with "Kanuni'nin": this Mektubu page and the Belgrad Kadısı ferman
    ''' page further down. The full name decides which one opens.
    ''' </summary>
    Private Sub KanunininMektubuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KanunininMektubuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Kanuni'nin Mektubu.htm")
    End Sub

    ''' <summary>
    ''' This is a plain entry in the same folder. The file name matches the handler name word for
    ''' word, apart from the spaces.
    ''' </summary>
    Private Sub SanaEmrediyorumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SanaEmrediyorumToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Sana Emrediyorum.htm")
    End Sub

    ''' <summary>
    ''' The Mirası and Vasiyeti pages differ only in their last word. Both keep "Gâzi'nin" with the
    ''' circumflex and the apostrophe, so a change to one spelling usually has to be mirrored in the
    ''' other.
    ''' </summary>
    Private Sub OsmanGâzininMirasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanGâzininMirasıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Osman Gâzi'nin Mirası.htm")
    End Sub

    Private Sub BizSeniUyanıkBilirdikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BizSeniUyanıkBilirdikToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Biz Seni Uyanık Bilirdik.htm")
    End Sub

    ''' <summary>
    ''' This is the companion of the Mirası handler above. Check that both literals still agree on
    ''' "Osman Gâzi'nin" after any rename.
    ''' </summary>
    Private Sub OsmanGâzininVasiyetiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanGâzininVasiyetiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Osman Gâzi'nin Vasiyeti.htm")
    End Sub

    ''' <summary>
    ''' The file name holds two apostrophes, "Türkiye'nin" and "BM'ye". The handler name drops both,
    ''' so neither can be copied back from the identifier.
    ''' </summary>
    Private Sub TürkiyeninBMyeGirişiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkiyeninBMyeGirişiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Türkiye'nin BM'ye Girişi.htm")
    End Sub

    Private Sub BenFatihAyağaKalkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BenFatihAyağaKalkToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Ben Fatih Ayağa Kalk.htm")
    End Sub

    ''' <summary>
    ''' The file name is written "Sultan I.Murad'ın", with no space after "I." and with an
    ''' apostrophe, while the handler name reads "SultanIMuradın".
    ''' </summary>
    Private Sub SultanIMuradınDuasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIMuradınDuasıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Sultan I.Murad'ın Duası.htm")
    End Sub

    ''' <summary>
    ''' The apostrophe in "Selim'i" is present only in the literal; the handler name joins the words
    ''' as "SenSelimiNeZannettin".
    ''' </summary>
    Private Sub SenSelimiNeZannettinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenSelimiNeZannettinToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Sen Selim'i Ne Zannettin.htm")
    End Sub

    Private Sub SeniKanunaŞikayetEderizToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeniKanunaŞikayetEderizToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Seni Kanuna Şikayet Ederiz.htm")
    End Sub

    ''' <summary>
    ''' The file name ends in a capital "Ki", matching the handler name's casing.
    ''' </summary>
    Private Sub BuDevletÖyleBirDevlettirKiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuDevletÖyleBirDevlettirKiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Bu Devlet Öyle Bir Devlettir Ki.htm")
    End Sub

    ''' <summary>
    ''' "Tıraş" starts with a dotless ı, and "Çıkar" holds another dotless ı. These are different
    ''' characters from "i", so typing an ASCII "i" gives a different string.
    ''' </summary>
    Private Sub TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Tıraş Edilen Sakal Daha Gür Çıkar.htm")
    End Sub

    Private Sub KaralarTükendiSuyaSürdükAtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaralarTükendiSuyaSürdükAtToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Karalar Tükendi Suya Sürdük At.htm")
    End Sub

    ''' <summary>
    ''' The handler name keeps a lower-case "ve", as the file does. The apostrophe in "Medine'nin"
    ''' exists only in the literal.
    ''' </summary>
    Private Sub MekkeveMedineninHizmetçisiyimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MekkeveMedineninHizmetçisiyimToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Mekke ve Medine'nin Hizmetçisiyim.htm")
    End Sub

    ''' <summary>
    ''' "Yabgu'nun" carries an apostrophe in the file name, and the word is "Kayıtlarındaki" with
    ''' dotless ı letters throughout.
    ''' </summary>
    Private Sub ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Çiçi Yabgu'nun Çin Kayıtlarındaki Sözleri.htm")
    End Sub

    ''' <summary>
    ''' The file name begins with a dotted capital İ and includes "Kağan'ın". Both details have to
    ''' match the name on disk.
    ''' </summary>
    Private Sub İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\İstemi Kağan'ın Bizans Elçisine Verdiği Cevap.htm")
    End Sub

    ''' <summary>
    ''' This is the ferman page, not the Kanuni'nin Mektubu page higher up, although both literals
    ''' share the "Kanuni'nin" prefix.
    ''' </summary>
    Private Sub KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Kanuni'nin Belgrad Kadısına Gönderdiği Ferman.htm")
    End Sub

    Private Sub BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Baykuştan Pervamız Yok Biz Şahinler Sürüsüyüz.htm")
    End Sub

    ''' <summary>
    ''' The file names of this page and the Oğuz Han page share the phrase "Çin İmparatoru'na
    ''' Yazdığı", with an apostrophe the handler names drop. A rename of that phrase on disk affects
    ''' both literals.
    ''' </summary>
    Private Sub İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\İşbara Kağan'ın Çin İmparatoru'na Yazdığı Mektup.htm")
    End Sub

    Private Sub İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\İslam Askerini İsyana Teşvik Etmenin Cezası Nedir.htm")
    End Sub

    ''' <summary>
    ''' This page shares the "Çin İmparatoru'na Yazdığı" wording with the İşbara Kağan page and
    ''' continues it with "Mektupta Türkler".
    ''' </summary>
    Private Sub OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Oğuz Han'ın Çin İmparatoru'na Yazdığı Mektupta Türkler.htm")
    End Sub

    Private Sub ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem.Click
        ' The file name is spelled "Alimin", without the circumflex that the handler name carries.
        ' The literal has to follow the name on disk; handler names play no part in building the
        ' path.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Alimin Atının Ayağından Sıçrayan Çamur Bizim İçin Şereftir.htm")
    End Sub

    ''' <summary>
    ''' Kutadgu Bilig'de Töre returns to the flat Özel İncelemeler folder after the long Yaşanmış
    ''' Olaylar run.
    ''' </summary>
    Private Sub KutadguBiligdeTöreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KutadguBiligdeTöreToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Kutadgu Bilig'de Töre.htm")
    End Sub

    ''' <summary>
    ''' The file name is "Manas Destanı'nın İncelenmesi", with an apostrophe. The handler name
    ''' instead runs "Destanının" together.
    ''' </summary>
    Private Sub ManasDestanınınİncelenmesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManasDestanınınİncelenmesiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Manas Destanı'nın İncelenmesi.htm")
    End Sub

    Private Sub PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem.Click
        ' The handler name is spelled "Seyfetttin" and the file name "Seyfettin". Only the literal
        ' decides which file opens, so renaming the handler does not affect navigation, and vice
        ' versa.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Pembe İncili Kaftan (Ömer Seyfettin).htm")
    End Sub

    Private Sub OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem.Click
        ' Unlike the neighbouring Özel İncelemeler entries, this file lives under the "Tarihte
        ' Kurulmuş 16 Türk Devleti" folder. Moving it into the other folder would break this path.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Seferlerinin Lojistik Desteği.htm")
    End Sub

    ''' <summary>
    ''' The handler name spells out "İkinci", but the file uses the numeral form "Sultan
    ''' II.Abdülhamid", with no space after the dot, much like the Sultan I.Murad page.
    ''' </summary>
    Private Sub SultanİkinciAbdülhamidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanİkinciAbdülhamidToolStripMenuItem.Click
        ' This page is kept with the other person articles in "Büyük Türk Şahsiyetleri", not under
        ' Özel İncelemeler.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Sultan II.Abdülhamid.htm")
    End Sub

    ''' <summary>
    ''' The hyphen in "Tatung-Fu" exists only in the file name, because the identifier cannot
    ''' contain one.
    ''' </summary>
    Private Sub TatungFuZaferiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TatungFuZaferiToolStripMenuItem.Click
        ' This one is stored among the Yaşanmış Olaylar pages even though it sits apart from them
        ' in this file.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Tatung-Fu Zaferi.htm")
    End Sub

    ''' <summary>
    ''' Mohaç Meydan Savaşı uses the folder-plus-file pattern, with the same name in both segments
    ''' under Özel İncelemeler.
    ''' </summary>
    Private Sub MohaçMeydanSavaşıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MohaçMeydanSavaşıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Mohaç Meydan Savaşı\Mohaç Meydan Savaşı.htm")
    End Sub

    Private Sub MasaüstüResimleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasaüstüResimleriToolStripMenuItem.Click
        ' Like the other Türkler Ekstra entries, this opens an HTML page inside a folder of the
        ' same name rather than any single image file.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Ekstra\Masaüstü Resimleri\Masaüstü Resimleri.htm")
    End Sub

    ''' <summary>
    ''' Bir Türk Dünyaya Bedeldir goes back to "Türk Tarihinden Yaşanmış Olaylar", the folder of the
    ''' long run higher up.
    ''' </summary>
    Private Sub BirTürkDünyayaBedeldirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BirTürkDünyayaBedeldirToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Bir Türk Dünyaya Bedeldir.htm")
    End Sub

    ''' <summary>
    ''' This is another entry in the Yaşanmış Olaylar folder, placed after the Türkler Ekstra
    ''' wallpaper handler.
    ''' </summary>
    Private Sub KararVerebilmeYeteneğiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KararVerebilmeYeteneğiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Karar Verebilme Yeteneği.htm")
    End Sub

    ''' <summary>
    ''' The handler name writes "FatihveKazıklı" with a lower-case "ve", and the file name keeps
    ''' "ve" lower-case between spaces.
    ''' </summary>
    Private Sub FatihveKazıklıVoyvodaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FatihveKazıklıVoyvodaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Fatih ve Kazıklı Voyvoda.htm")
    End Sub

    ''' <summary>
    ''' The trailing "1" belongs to the menu item field's name. The Handles clause must name that
    ''' exact field, so it cannot be dropped to match the Sub name.
    ''' </summary>
    Private Sub TürklerdeBilimToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeBilimToolStripMenuItem1.Click
        ' The Türklerde Bilim pages are nested under "Türklerde Kültür-Medeniyet\Türklerde Bilim".
        ' Nizamiye Medreseleri and the calendar article each sit one folder deeper, in a folder of
        ' their own name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Bilim\Türklerde Bilim.htm")
    End Sub

    Private Sub NizamiyeMedreseleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NizamiyeMedreseleriToolStripMenuItem.Click
        ' Nizamiye Medreseleri is three folders below Dbs: Türklerde Kültür-Medeniyet, then
        ' Türklerde Bilim, then its own folder.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Bilim\Nizamiye Medreseleri\Nizamiye Medreseleri.htm")
    End Sub

    ''' <summary>
    ''' "Oniki" is written as one word in the file name as well as in the handler name. The Handles
    ''' clause again names a field with a trailing "1".
    ''' </summary>
    Private Sub OnikiHayvanlıTürkTakvimiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnikiHayvanlıTürkTakvimiToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Bilim\Oniki Hayvanlı Türk Takvimi\Oniki Hayvanlı Türk Takvimi.htm")
    End Sub

    ''' <summary>
    ''' The same Nasîrüddin Tûsî article is also opened by the handler for
    ''' NasîrüddinTûsîToolStripMenuItem1. A change to this path has to be made in both places.
    ''' </summary>
    Private Sub NasîrüddinTûsîToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NasîrüddinTûsîToolStripMenuItem.Click
        ' From here the person pages in "Büyük Türk Şahsiyetleri" begin. The Ali Kuşçu through
        ' Uluğ Bey handlers below all point into that one flat folder.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nasîrüddin Tûsî.htm")
    End Sub

    ''' <summary>
    ''' Kılıç Kalkan Oyunu sits in its own folder directly under "Türklerde Kültür-Medeniyet", not
    ''' under the Türklerde Bilim subfolder used just above.
    ''' </summary>
    Private Sub KılıçKalkanOyunuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KılıçKalkanOyunuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Kılıç Kalkan Oyunu\Kılıç Kalkan Oyunu.htm")
    End Sub

    ''' <summary>
    ''' Ali Kuşçu's page lies flat in Büyük Türk Şahsiyetleri, with no subfolder. This differs from
    ''' the folder-plus-file pattern of the culture pages above it.
    ''' </summary>
    Private Sub AliKuşçuToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliKuşçuToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ali Kuşçu.htm")
    End Sub

    Private Sub BiruniToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiruniToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Biruni.htm")
    End Sub

    Private Sub CemşîdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CemşîdToolStripMenuItem.Click
        ' The handler name has "Cemşîd" and the file is "Cemşid.htm". Keep the literal matched to
        ' the file on disk, not to the menu text.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cemşid.htm")
    End Sub

    Private Sub CezeriToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezeriToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cezeri.htm")
    End Sub

    ''' <summary>
    ''' The circumflexes in "Fârâbî" appear both in the handler name and in the file name. The
    ''' literal must keep all three.
    ''' </summary>
    Private Sub FârâbîToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FârâbîToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Fârâbî.htm")
    End Sub

    Private Sub HezarfenAhmedÇelebiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HezarfenAhmedÇelebiToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hezarfen Ahmed Çelebi.htm")
    End Sub

    ''' <summary>
    ''' The handler name reads "İbniSina", but the file is "İbn-î Sinâ", with a hyphen, a
    ''' circumflexed î and â, and a space. None of these can be inferred from the identifier.
    ''' </summary>
    Private Sub İbniSinaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İbniSinaToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İbn-î Sinâ.htm")
    End Sub

    ''' <summary>
    ''' The file name separates "Kadızadei Rumi" with a space that the handler name omits.
    ''' </summary>
    Private Sub KadızadeiRumiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KadızadeiRumiToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kadızadei Rumi.htm")
    End Sub

    ''' <summary>
    ''' This has the same target as NasîrüddinTûsîToolStripMenuItem; keep the two literals
    ''' identical.
    ''' </summary>
    Private Sub NasîrüddinTûsîToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NasîrüddinTûsîToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nasîrüddin Tûsî.htm")
    End Sub

    ''' <summary>
    ''' "Sinanoğlu" holds a ğ, which has to survive in the literal for the path to match.
    ''' </summary>
    Private Sub OktaySinanoğluToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OktaySinanoğluToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Oktay Sinanoğlu.htm")
    End Sub

    ''' <summary>
    ''' "Râzî" keeps two circumflexed vowels in both the handler name and the file name.
    ''' </summary>
    Private Sub RâzîToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RâzîToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Râzî.htm")
    End Sub

    ''' <summary>
    ''' "Uluğ Bey" is written with ğ and a space in the file name.
    ''' </summary>
    Private Sub UluğBeyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UluğBeyToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Uluğ Bey.htm")
    End Sub

    Private Sub BursaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BursaToolStripMenuItem.Click
        ' The three capital pages share the folder "Osmanlı Başkentleri" and the prefix "Osmanlı
        ' Başkentleri - ". Only the city part after the dash differs between Bursa, Edirne and
        ' İstanbul.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Başkentleri\Osmanlı Başkentleri - Bursa.htm")
    End Sub

    ''' <summary>
    ''' This page shares the Osmanlı Başkentleri folder and prefix with the Bursa page. Only
    ''' "Edirne" after the dash differs.
    ''' </summary>
    Private Sub EdirneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdirneToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Başkentleri\Osmanlı Başkentleri - Edirne.htm")
    End Sub

    ''' <summary>
    ''' This handler opens the İstanbul capital page, not the conquest article handled by
    ''' İstanbulunFethiToolStripMenuItem_Click. The two menu items have similar names but unrelated
    ''' paths.
    ''' </summary>
    Private Sub İstanbulToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İstanbulToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Başkentleri\Osmanlı Başkentleri - İstanbul.htm")
    End Sub

    ''' <summary>
    ''' The three Türkler Ekstra pages here each sit in a folder of their own name, like the
    ''' Masaüstü Resimleri page above.
    ''' </summary>
    Private Sub TürkPiramitleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkPiramitleriToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Ekstra\Türk Piramitleri\Türk Piramitleri.htm")
    End Sub

    ''' <summary>
    ''' "Kayıp Kıta" uses dotless ı letters in both path segments. The folder and the file name have
    ''' to change together.
    ''' </summary>
    Private Sub TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Ekstra\Türkler ve Kayıp Kıta Mu Efsanesi\Türkler ve Kayıp Kıta Mu Efsanesi.htm")
    End Sub

    ''' <summary>
    ''' The file name reads "Satranç Oynayan Türk Otomatı", repeated as the folder name under
    ''' Türkler Ekstra.
    ''' </summary>
    Private Sub SatrançOynayanTürkOtomatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatrançOynayanTürkOtomatıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Ekstra\Satranç Oynayan Türk Otomatı\Satranç Oynayan Türk Otomatı.htm")
    End Sub

    ''' <summary>
    ''' The admiral articles are opened from two sets of menu items. Items without a suffix and the
    ''' matching items ending in "1" navigate to the same files. When a file is renamed, both
    ''' handlers for that person must be updated.
    ''' </summary>
    Private Sub AliMacarReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliMacarReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ali Macar Reis.htm")
    End Sub

    ''' <summary>
    ''' This is the first-set Aydın Reis handler. Its literal must stay identical to the one in
    ''' AydınReisToolStripMenuItem1_Click further down.
    ''' </summary>
    Private Sub AydınReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AydınReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Aydın Reis.htm")
    End Sub

    ''' <summary>
    ''' This is the first-set Burak Reis handler; BurakReisToolStripMenuItem1_Click opens the same
    ''' file.
    ''' </summary>
    Private Sub BurakReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BurakReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Burak Reis.htm")

    End Sub

    ''' <summary>
    ''' The file name uses "Paşa" with ş, and BurakReis's neighbour in the second set,
    ''' CezayirliGaziHasanPaşaToolStripMenuItem1_Click, repeats this exact path.
    ''' </summary>
    Private Sub CezayirliGaziHasanPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezayirliGaziHasanPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cezayirli Gazi Hasan Paşa.htm")
    End Sub

    ''' <summary>
    ''' Karamürsel Bey has a second-set twin, KaramürselBeyToolStripMenuItem1_Click, with the same
    ''' literal.
    ''' </summary>
    Private Sub KaramürselBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaramürselBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Karamürsel Bey.htm")
    End Sub

    ''' <summary>
    ''' Kemal Reis is mirrored by KemalReisToolStripMenuItem1_Click below.
    ''' </summary>
    Private Sub KemalReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KemalReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kemal Reis.htm")
    End Sub

    ''' <summary>
    ''' The handler name drops the parentheses, but the file name keeps "(Uluç)" between spaces.
    ''' KılıçUluçAliPaşaToolStripMenuItem1_Click repeats the same literal.
    ''' </summary>
    Private Sub KılıçUluçAliPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KılıçUluçAliPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kılıç (Uluç) Ali Paşa.htm")
    End Sub

    ''' <summary>
    ''' Mezamorta Hüseyin Paşa is mirrored by MezamortaHüseyinPaşaToolStripMenuItem1_Click with the
    ''' identical path.
    ''' </summary>
    Private Sub MezamortaHüseyinPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MezamortaHüseyinPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mezamorta Hüseyin Paşa.htm")
    End Sub

    ''' <summary>
    ''' Murat Reis has its twin in MuratReisToolStripMenuItem1_Click below.
    ''' </summary>
    Private Sub MuratReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuratReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Murat Reis.htm")
    End Sub

    ''' <summary>
    ''' Oruç Reis is mirrored by OruçReisToolStripMenuItem1_Click, the last handler in this file.
    ''' </summary>
    Private Sub OruçReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OruçReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Oruç Reis.htm")
    End Sub

    ''' <summary>
    ''' Piyale Paşa is one of the first-set admiral pages in the shared person folder.
    ''' </summary>
    Private Sub PiyalePaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PiyalePaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Piyale Paşa.htm")
    End Sub

    Private Sub SalihReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalihReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Salih Reis.htm")
    End Sub

    ''' <summary>
    ''' Seydi Ali Reis is written with spaces between all three words in the file name.
    ''' </summary>
    Private Sub SeydiAliReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeydiAliReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Seydi Ali Reis.htm")
    End Sub

    ''' <summary>
    ''' Umur Bey closes the first admiral set. The second set here starts with Ali Macar Reis.
    ''' </summary>
    Private Sub UmurBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UmurBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Umur Bey.htm")

    End Sub

    ''' <summary>
    ''' This is the second handler for the Ali Macar Reis article; its path must stay equal to the
    ''' one in AliMacarReisToolStripMenuItem_Click.
    ''' </summary>
    Private Sub AliMacarReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliMacarReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ali Macar Reis.htm")
    End Sub

    ''' <summary>
    ''' This is the second-set twin of AydınReisToolStripMenuItem_Click. "Aydın" uses a dotless ı in
    ''' both literals.
    ''' </summary>
    Private Sub AydınReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AydınReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Aydın Reis.htm")
    End Sub

    ''' <summary>
    ''' This must match BurakReisToolStripMenuItem_Click character for character, or the two menus
    ''' open different pages.
    ''' </summary>
    Private Sub BurakReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BurakReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Burak Reis.htm")
    End Sub

    ''' <summary>
    ''' This is the same path as CezayirliGaziHasanPaşaToolStripMenuItem_Click.
    ''' </summary>
    Private Sub CezayirliGaziHasanPaşaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezayirliGaziHasanPaşaToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cezayirli Gazi Hasan Paşa.htm")
    End Sub

    ''' <summary>
    ''' Of the two Çaka Bey items, only this second-set one has its handler here; the first set's
    ''' sits in Form1.7.vb. Likewise the second set's Pîr-î Reis, Piyale Paşa, Salih Reis, Seydi Ali
    ''' Reis, Turgut Reis and Umur Bey handlers sit in Form1.10.vb, so both sets open the same pages.
    ''' </summary>
    Private Sub ÇakaBeyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇakaBeyToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Çaka Bey.htm")
    End Sub

    ''' <summary>
    ''' This is the twin of KaramürselBeyToolStripMenuItem_Click. Keep the ü in "Karamürsel" in
    ''' both.
    ''' </summary>
    Private Sub KaramürselBeyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaramürselBeyToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Karamürsel Bey.htm")
    End Sub

    ''' <summary>
    ''' This mirrors KemalReisToolStripMenuItem_Click.
    ''' </summary>
    Private Sub KemalReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KemalReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kemal Reis.htm")
    End Sub

    ''' <summary>
    ''' This mirrors KılıçUluçAliPaşaToolStripMenuItem_Click, including the parenthesised "(Uluç)".
    ''' </summary>
    Private Sub KılıçUluçAliPaşaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KılıçUluçAliPaşaToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kılıç (Uluç) Ali Paşa.htm")
    End Sub

    ''' <summary>
    ''' This mirrors MezamortaHüseyinPaşaToolStripMenuItem_Click.
    ''' </summary>
    Private Sub MezamortaHüseyinPaşaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MezamortaHüseyinPaşaToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mezamorta Hüseyin Paşa.htm")
    End Sub

    ''' <summary>
    ''' This mirrors MuratReisToolStripMenuItem_Click.
    ''' </summary>
    Private Sub MuratReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuratReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Murat Reis.htm")
    End Sub

    ''' <summary>
    ''' This mirrors OruçReisToolStripMenuItem_Click. The ç in "Oruç" must match in both literals.
    ''' </summary>
    Private Sub OruçReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OruçReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Oruç Reis.htm")
    End Sub


End Class
