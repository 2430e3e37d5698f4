Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the item named in the Handles clause is clicked; it ignores sender and e and sends
    ''' WebBrowser1 to one fixed page, so which page opens depends only on which handler ran.
    ''' </summary>
    Private Sub AhmetVefikPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AhmetVefikPaşaToolStripMenuItem.Click
        ' The path is absolute, so the process's current directory has no bearing on which file is
        ' requested; every handler in this file uses this same folder prefix, so moving the folder
        ' means editing each string.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ahmet Vefik Paşa.htm")
    End Sub

    ''' <summary>
    ''' Like the others, it shares WebBrowser1 with every handler here; a click replaces whatever
    ''' page the control was showing.
    ''' </summary>
    Private Sub AhmetYeseviToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AhmetYeseviToolStripMenuItem.Click
        ' Navigate starts loading and returns at once, so the handler ends before the page
        ' appears; a second click during loading starts a fresh navigation in the same control.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ahmet Yesevi.htm")
    End Sub

    ''' <summary>
    ''' The identifier holds ş, a letter Visual Basic accepts in names; the literal must keep the
    ''' same letter for the path to stay the same.
    ''' </summary>
    Private Sub AkşemseddinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AkşemseddinToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Akşemseddin.htm")
    End Sub

    ''' <summary>
    ''' Â at the start of the identifier is a legal letter; the handler sits among the A entries,
    ''' but its place in the file has no effect on binding, which the Handles clause alone decides.
    ''' </summary>
    Private Sub ÂlemgirŞahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÂlemgirŞahToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Âlemgir Şah.htm")
    End Sub

    ''' <summary>
    ''' The page name is the handler name with a space added and ".htm" appended, the pattern most
    ''' handlers here follow.
    ''' </summary>
    Private Sub AliKuşçuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliKuşçuToolStripMenuItem.Click
        ' ş and ç in this literal must survive however the source file is saved; if the encoding
        ' loses them, the string changes and the path no longer names the same page.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ali Kuşçu.htm")
    End Sub

    ''' <summary>
    ''' The page name has three words and two spaces; the file name keeps the space before Şir,
    ''' which the identifier cannot hold.
    ''' </summary>
    Private Sub AliŞirNevaiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AliŞirNevaiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ali Şir Nevai.htm")
    End Sub

    ''' <summary>
    ''' The usual mapping in action: AlpTegin with a space inserted gives "Alp Tegin", and ".htm"
    ''' completes the file name.
    ''' </summary>
    Private Sub AlpTeginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlpTeginToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Alp Tegin.htm")
    End Sub

    ''' <summary>
    ''' Alparslan alone opens Alparslan.htm; the next handler, whose name starts the same way, opens
    ''' a separate file, so the two must stay apart.
    ''' </summary>
    Private Sub AlparslanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlparslanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Alparslan.htm")
    End Sub

    ''' <summary>
    ''' Shares the "Alparslan" start with the previous handler but has its own menu item and its own
    ''' page, "Alparslan Türkeş.htm".
    ''' </summary>
    Private Sub AlparslanTürkeşToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlparslanTürkeşToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Alparslan Türkeş.htm")
    End Sub

    ''' <summary>
    ''' Both ş and the dotless ı appear here; ı is not the same character as i, so the literal must
    ''' keep ı exactly as written.
    ''' </summary>
    Private Sub ÂşıkVeyselToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÂşıkVeyselToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Âşık Veysel.htm")
    End Sub

    ''' <summary>
    ''' Handles AttiToolStripMenuItem.Click is what binds this method; renaming that menu item means
    ''' updating the name after Handles as well, or the project no longer builds.
    ''' </summary>
    Private Sub AttiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttiToolStripMenuItem.Click
        ' The page name has a circumflex and more letters than the handler name. The file is
        ' chosen by this string, not by the member name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Attilâ.htm")
    End Sub

    ''' <summary>
    ''' The page name has a space before Şah; ü and Ş are kept just as in the identifier.
    ''' </summary>
    Private Sub BabürŞahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BabürŞahToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Babür Şah.htm")
    End Sub

    ''' <summary>
    ''' â appears in both the identifier and the file name, so no spelling difference has to be
    ''' tracked for this entry.
    ''' </summary>
    Private Sub BâkiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BâkiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Bâki.htm")
    End Sub

    ''' <summary>
    ''' A one-word name: the file is simply Balamir.htm, with no space to insert.
    ''' </summary>
    Private Sub BalamirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalamirToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Balamir.htm")
    End Sub

    ''' <summary>
    ''' Four words, but still one literal; in Visual Basic the spaces inside a string need no
    ''' quoting or escaping, only a double quote would.
    ''' </summary>
    Private Sub BarbarosHayrettinPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarbarosHayrettinPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Barbaros Hayrettin Paşa.htm")
    End Sub

    ''' <summary>
    ''' The Kağan ending recurs in several later handlers; each points at its own page, and ğ must
    ''' be kept in every one.
    ''' </summary>
    Private Sub BayanKağanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BayanKağanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Bayan Kağan.htm")
    End Sub

    ''' <summary>
    ''' A single-word page; because sender is unused, adding another item to this Handles clause
    ''' would make that item open the same page too.
    ''' </summary>
    Private Sub BaybarsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaybarsToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Baybars.htm")
    End Sub

    ''' <summary>
    ''' Same Kağan ending as Bayan Kağan, but a different file; the first word alone tells the two
    ''' literals apart.
    ''' </summary>
    Private Sub BilgeKağanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BilgeKağanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Bilge Kağan.htm")
    End Sub

    ''' <summary>
    ''' The name reads Biruni with a plain i in both places; adding a circumflex on one side alone
    ''' would make the literal differ from the file name.
    ''' </summary>
    Private Sub BiruniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiruniToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Biruni.htm")
    End Sub

    ''' <summary>
    ''' Another Kağan entry; these literals differ only in their first word.
    ''' </summary>
    Private Sub BuminKağanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuminKağanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Bumin Kağan.htm")
    End Sub

    ''' <summary>
    ''' The literal keeps the dotless ı of the identifier; whatever file sits on disk must carry the
    ''' same letter.
    ''' </summary>
    Private Sub BursalıTahirBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BursalıTahirBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Bursalı Tahir Bey.htm")
    End Sub

    ''' <summary>
    ''' The handler name is cut short at Celaledd, with no circumflex, so a search of the code by
    ''' page name finds the literal, not the method.
    ''' </summary>
    Private Sub CelaleddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CelaleddToolStripMenuItem.Click
        ' The handler name and the page name differ; this opens Celâleddin Harezmşah.htm. Renaming
        ' that file means changing this string.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Celâleddin Harezmşah.htm")
    End Sub

    ''' <summary>
    ''' Three words with ş in the middle one, opened the same way as the rest.
    ''' </summary>
    Private Sub CemalReşitReyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CemalReşitReyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cemal Reşit Rey.htm")
    End Sub

    ''' <summary>
    ''' No space in this page name, so the identifier and the file name are identical before the
    ''' extension.
    ''' </summary>
    Private Sub CemşidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CemşidToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cemşid.htm")
    End Sub

    ''' <summary>
    ''' Cezeri and the next handler, Cezzar, differ by one letter near the start; each has its own
    ''' Handles clause, so a click on one never opens the other.
    ''' </summary>
    Private Sub CezeriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezeriToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cezeri.htm")
    End Sub

    Private Sub CezzarAhmetPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezzarAhmetPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Cezzar Ahmet Paşa.htm")
    End Sub

    ''' <summary>
    ''' Ç names follow the C names in this file, as in the Turkish alphabet; the arrangement is for
    ''' reading only and does not affect which page opens.
    ''' </summary>
    Private Sub ÇakaBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇakaBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Çaka Bey.htm")
    End Sub

    ''' <summary>
    ''' Mehmed here ends in d; other handlers use Mehmet with t, and each literal must match its own
    ''' file.
    ''' </summary>
    Private Sub ÇelebiMehmedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇelebiMehmedToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Çelebi Mehmed.htm")
    End Sub

    ''' <summary>
    ''' Ç and ç appear here as upper and lower case forms of the same letter; the literal keeps each
    ''' as written.
    ''' </summary>
    Private Sub ÇiçiYabguToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇiçiYabguToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Çiçi Yabgu.htm")
    End Sub

    ''' <summary>
    ''' The name ends in ğ and u; this single-word page needs no added space.
    ''' </summary>
    Private Sub DadaloğluToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadaloğluToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Dadaloğlu.htm")
    End Sub

    ''' <summary>
    ''' Plain two-word mapping: DedeKorkut becomes "Dede Korkut.htm".
    ''' </summary>
    Private Sub DedeKorkutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DedeKorkutToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Dede Korkut.htm")
    End Sub

    ''' <summary>
    ''' Ekber Şah shares the Şah ending with Babür Şah and Âlemgir Şah; each is a separate page with
    ''' its own handler.
    ''' </summary>
    Private Sub EkberŞahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EkberŞahToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ekber Şah.htm")
    End Sub

    ''' <summary>
    ''' The identifier and page name agree letter for letter apart from the space.
    ''' </summary>
    Private Sub EmrullahEfendiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmrullahEfendiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Emrullah Efendi.htm")
    End Sub

    ''' <summary>
    ''' Gâzi keeps its circumflex in both the identifier and the literal here, unlike the Gazi Osman
    ''' Paşa handler further down, whose identifier drops it.
    ''' </summary>
    Private Sub ErtuğrulGâziToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErtuğrulGâziToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ertuğrul Gâzi.htm")
    End Sub

    ''' <summary>
    ''' Ç starts the second word; this is one of several Çelebi pages, each reached by its own
    ''' handler.
    ''' </summary>
    Private Sub EvliyaÇelebiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvliyaÇelebiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Evliya Çelebi.htm")
    End Sub

    ''' <summary>
    ''' Fârâbî carries three circumflexes; all three must be in the literal, since Navigate receives
    ''' the string exactly as written.
    ''' </summary>
    Private Sub FârâbîToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FârâbîToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Fârâbî.htm")
    End Sub

    ''' <summary>
    ''' Mehmed with d, the same spelling as Çelebi Mehmed rather than the Mehmet used in other
    ''' entries.
    ''' </summary>
    Private Sub FatihSultanMehmedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FatihSultanMehmedToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Fatih Sultan Mehmed.htm")
    End Sub

    ''' <summary>
    ''' Another two-word page, with Ç opening the surname.
    ''' </summary>
    Private Sub FevziÇakmakToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FevziÇakmakToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Fevzi Çakmak.htm")
    End Sub

    ''' <summary>
    ''' Both words carry ö or ü; the literal must keep these letters as they are.
    ''' </summary>
    Private Sub FuadKöprülüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuadKöprülüToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Fuad Köprülü.htm")
    End Sub

    ''' <summary>
    ''' û and î both appear in Fuzûlî, in the identifier as in the page name.
    ''' </summary>
    Private Sub FuzûlîToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuzûlîToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Fuzûlî.htm")
    End Sub

    ''' <summary>
    ''' The menu item under the Handles clause keeps its plain-a name; only the literal carries the
    ''' circumflex.
    ''' </summary>
    Private Sub GaziOsmanPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GaziOsmanPaşaToolStripMenuItem.Click
        ' The page uses "Gâzi" with a circumflex, while the handler name has "Gazi". The string
        ' must match the file exactly.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Gâzi Osman Paşa.htm")
    End Sub

    ''' <summary>
    ''' A search for "Mahmut" finds this literal and the Kaşgarlı Mahmut one, but not this method's
    ''' name.
    ''' </summary>
    Private Sub GazneliMahmurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GazneliMahmurToolStripMenuItem.Click
        ' The handler name ends in "Mahmur", while the page is "Gazneli Mahmut.htm". Only the
        ' string decides which file opens.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Gazneli Mahmut.htm")
    End Sub

    ''' <summary>
    ''' Ahmet with t here; other entries spell it Ahmed, as in Hezarfen Ahmed Çelebi.
    ''' </summary>
    Private Sub GedikAhmetPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GedikAhmetPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Gedik Ahmet Paşa.htm")
    End Sub

    ''' <summary>
    ''' The identifier drops the space and the circumflex; "Hacı" keeps its dotless ı in both
    ''' places.
    ''' </summary>
    Private Sub HacıArifBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HacıArifBeyToolStripMenuItem.Click
        ' The page name carries "Ârif" with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hacı Ârif Bey.htm")
    End Sub

    ''' <summary>
    ''' One of three Hacı entries; each literal spells out its full page name, since nothing is
    ''' shared between handlers except the folder prefix and the browser control.
    ''' </summary>
    Private Sub HacıBayramVeliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HacıBayramVeliToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hacı Bayram Veli.htm")
    End Sub

    ''' <summary>
    ''' Bektaş keeps its ş; without it the literal would be a different path.
    ''' </summary>
    Private Sub HacıBektaşVeliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HacıBektaşVeliToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hacı Bektaş Veli.htm")
    End Sub

    ''' <summary>
    ''' Three words, two spaces, opened like the others.
    ''' </summary>
    Private Sub HakimSüleymanAtaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HakimSüleymanAtaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hakim Süleyman Ata.htm")
    End Sub

    ''' <summary>
    ''' Adıvar keeps its dotless ı in both the identifier and the literal.
    ''' </summary>
    Private Sub HalideEdipAdıvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalideEdipAdıvarToolStripMenuItem.Click
        ' The page name starts "Hâlide" with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hâlide Edip Adıvar.htm")
    End Sub

    ''' <summary>
    ''' The surname holds both ı and ö; long names like this one are still a single literal, not
    ''' built from parts.
    ''' </summary>
    Private Sub HamdullahSuphiTanrıöverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HamdullahSuphiTanrıöverToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hamdullah Suphi Tanrıöver.htm")
    End Sub

    ''' <summary>
    ''' İ in İsmail is the dotted capital, the same character used in the İ handlers further down.
    ''' </summary>
    Private Sub HammâmîİsmailDedeEfendiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HammâmîİsmailDedeEfendiToolStripMenuItem.Click
        ' The page is "Hammâmîzade İsmail Dede Efendi.htm", although the handler name is shorter.
        ' Keep the string in step with the file, not with the member.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hammâmîzade İsmail Dede Efendi.htm")
    End Sub

    ''' <summary>
    ''' The identifier keeps every letter of the page name, so renaming the file means editing the
    ''' literal alone, not the binding.
    ''' </summary>
    Private Sub HezarfenAhmedÇelebiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HezarfenAhmedÇelebiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hezarfen Ahmed Çelebi.htm")
    End Sub

    ''' <summary>
    ''' Hüseyin Baykara and the next handler share their first word; only the surname in the literal
    ''' tells them apart.
    ''' </summary>
    Private Sub HüseyinBaykaraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HüseyinBaykaraToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hüseyin Baykara.htm")
    End Sub

    ''' <summary>
    ''' Atsız ends in a dotless ı, whose capital form is plain I, not İ; the literal keeps the
    ''' lower-case ı.
    ''' </summary>
    Private Sub HüseyinNihalAtsızToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HüseyinNihalAtsızToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Hüseyin Nihal Atsız.htm")
    End Sub

    ''' <summary>
    ''' This name begins with a plain I, which is why it sorts before the İ names that follow.
    ''' </summary>
    Private Sub ItriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItriToolStripMenuItem.Click
        ' Itri.htm with a plain I; a literal starting with İ instead would be a different path
        ' string.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Itri.htm")
    End Sub

    ''' <summary>
    ''' İ in this and the following names is the Turkish dotted capital, a separate character from
    ''' I. The file name must use the same letter as the string.
    ''' </summary>
    Private Sub İbniKemalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İbniKemalToolStripMenuItem.Click
        ' When adding another İ entry, copy the character from an existing literal so the dotted
        ' capital is kept.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İbni Kemal.htm")
    End Sub

    ''' <summary>
    ''' The identifier cannot hold the hyphen, so İbniSina is as near as the member name can get to
    ''' the page name.
    ''' </summary>
    Private Sub İbniSinaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İbniSinaToolStripMenuItem.Click
        ' The page is "İbn-î Sinâ.htm", with a hyphen and circumflexes that the handler name
        ' lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İbn-î Sinâ.htm")
    End Sub

    ''' <summary>
    ''' Dotted İ and dotless ı in one name; both must stay as written.
    ''' </summary>
    Private Sub İbrahimÇallıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İbrahimÇallıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İbrahim Çallı.htm")
    End Sub

    ''' <summary>
    ''' Shares İbrahim with the handler above; the surname alone separates the two pages.
    ''' </summary>
    Private Sub İbrahimMüteferrikaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İbrahimMüteferrikaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İbrahim Müteferrika.htm")
    End Sub

    ''' <summary>
    ''' Kutlug ends in a plain g, while Kağan has ğ; the literal keeps each exactly.
    ''' </summary>
    Private Sub İlterişKutlugKağanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İlterişKutlugKağanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İlteriş Kutlug Kağan.htm")
    End Sub

    ''' <summary>
    ''' Two words, each starting with a Turkish capital: İ and Ç.
    ''' </summary>
    Private Sub İnciliÇavuşToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İnciliÇavuşToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İncili Çavuş.htm")
    End Sub

    ''' <summary>
    ''' Dotted İ at the start and dotless ı at the end, both kept in the literal.
    ''' </summary>
    Private Sub İsmailGaspiralıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İsmailGaspiralıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İsmail Gaspiralı.htm")
    End Sub

    ''' <summary>
    ''' İnönü also starts with İ, so this literal holds two dotted capitals.
    ''' </summary>
    Private Sub İsmetİnönüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İsmetİnönüToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İsmet İnönü.htm")
    End Sub

    ''' <summary>
    ''' Last of the İ entries; the Kağan ending appears again, with ğ.
    ''' </summary>
    Private Sub İstemiKağanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İstemiKağanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\İstemi Kağan.htm")
    End Sub

    ''' <summary>
    ''' The identifier runs the words together and the literal puts the single space back before
    ''' Rumi.
    ''' </summary>
    Private Sub KadızadeiRumiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KadızadeiRumiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kadızadei Rumi.htm")
    End Sub

    ''' <summary>
    ''' Kanûnî carries û and î; the same circumflexes appear in the identifier.
    ''' </summary>
    Private Sub KanûnîSultanSüleymanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KanûnîSultanSüleymanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kanûnî Sultan Süleyman.htm")
    End Sub

    ''' <summary>
    ''' Kapağan Kağan has ğ twice; both must stay in the literal.
    ''' </summary>
    Private Sub KapağanKağanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KapağanKağanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kapağan Kağan.htm")
    End Sub

    ''' <summary>
    ''' A single-word page ending in oğlan, with no space to insert.
    ''' </summary>
    Private Sub KaracaoğlanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaracaoğlanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Karacaoğlan.htm")
    End Sub

    ''' <summary>
    ''' Mehmet with t, the spelling also used for Sokollu Mehmet Paşa below.
    ''' </summary>
    Private Sub KaramanoğluMehmetBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaramanoğluMehmetBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Karamanoğlu Mehmet Bey.htm")
    End Sub

    ''' <summary>
    ''' This handler's name and page both end in Mahmut, unlike the Gazneli entry, whose handler
    ''' name ends in Mahmur.
    ''' </summary>
    Private Sub KaşgarlıMahmutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaşgarlıMahmutToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kaşgarlı Mahmut.htm")
    End Sub

    ''' <summary>
    ''' Çelebi is spelled with Ç in both the identifier and the literal.
    ''' </summary>
    Private Sub KatipÇelebiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KatipÇelebiToolStripMenuItem.Click
        ' The page is "Kâtip Çelebi.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kâtip Çelebi.htm")
    End Sub

    ''' <summary>
    ''' Kazım keeps the dotless ı; no circumflex appears on either side.
    ''' </summary>
    Private Sub KazımKarabekirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KazımKarabekirToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kazım Karabekir.htm")
    End Sub

    ''' <summary>
    ''' Kılıçarslan is one word with two dotless ı and a ç, so the file name has no space.
    ''' </summary>
    Private Sub KılıçarslanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KılıçarslanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kılıçarslan.htm")
    End Sub

    ''' <summary>
    ''' A plain ASCII name; the only non-ASCII letters in this path are in the folder name.
    ''' </summary>
    Private Sub KocaYusufToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KocaYusufToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Koca Yusuf.htm")
    End Sub

    ''' <summary>
    ''' Köroğlu is one word, so the literal adds only ".htm" after the name.
    ''' </summary>
    Private Sub KöroğluToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KöroğluToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Köroğlu.htm")
    End Sub

    ''' <summary>
    ''' Kültigin and Kürşad below both start with Kü; they remain separate handlers with separate
    ''' literals.
    ''' </summary>
    Private Sub KültiginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KültiginToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kültigin.htm")
    End Sub

    ''' <summary>
    ''' A one-word page; the identifier and file name agree exactly before the extension.
    ''' </summary>
    Private Sub KürşadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KürşadToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Kürşad.htm")
    End Sub

    ''' <summary>
    ''' Levnî ends in î, the same letter in the identifier and the literal.
    ''' </summary>
    Private Sub LevnîToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevnîToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Levnî.htm")
    End Sub

    ''' <summary>
    ''' Two plain words; the handler follows the common pattern of an inserted space plus ".htm".
    ''' </summary>
    Private Sub MahdumKuluToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MahdumKuluToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mahdum Kulu.htm")
    End Sub

    ''' <summary>
    ''' Yesâri keeps its â in both places; this is the longest of the Mehmed entries, at four words.
    ''' </summary>
    Private Sub MehmedEsadYesâriEfendiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MehmedEsadYesâriEfendiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mehmed Esad Yesâri Efendi.htm")
    End Sub

    ''' <summary>
    ''' Âkif keeps its capital Â in both the identifier and the literal; only the Mehmed and Mehmet
    ''' endings differ.
    ''' </summary>
    Private Sub MehmedÂkifErsoyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MehmedÂkifErsoyToolStripMenuItem.Click
        ' The handler name says Mehmed while the page says Mehmet. The string decides which file
        ' opens.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mehmet Âkif Ersoy.htm")
    End Sub

    ''' <summary>
    ''' Meh is all the identifier says; finding which page a menu item opens means reading the
    ''' literal, as with Atti and Celaledd.
    ''' </summary>
    Private Sub MehToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MehToolStripMenuItem.Click
        ' This handler opens Mehmet Emin Yurdakul.htm. Match the file name against this string,
        ' not against the member name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mehmet Emin Yurdakul.htm")
    End Sub

    ''' <summary>
    ''' Melikşah is one word, so Şah is joined on, unlike Babür Şah or Ekber Şah, which have a
    ''' space.
    ''' </summary>
    Private Sub MelikşahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MelikşahToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Melikşah.htm")
    End Sub

    ''' <summary>
    ''' The handler name stops at Ce, so the literal is the only place the full page name appears in
    ''' this file.
    ''' </summary>
    Private Sub MevlanâCeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MevlanâCeToolStripMenuItem.Click
        ' The page is "Mevlâna Celaleddin Rumi.htm". The handler name is shorter and puts the
        ' circumflex on a different letter.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mevlâna Celaleddin Rumi.htm")
    End Sub

    ''' <summary>
    ''' Mimar Kemalettin and Mimar Sinan share their first word; each click opens only its own page.
    ''' </summary>
    Private Sub MimarKemalettinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MimarKemalettinToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mimar Kemalettin.htm")
    End Sub

    ''' <summary>
    ''' Two plain words, opened by the usual mapping.
    ''' </summary>
    Private Sub MimarSinanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MimarSinanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mimar Sinan.htm")
    End Sub

    ''' <summary>
    ''' Four words and three spaces, all restored in the literal from the run-together identifier.
    ''' </summary>
    Private Sub MirzaFethAliAhundzadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MirzaFethAliAhundzadeToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mirza Feth Ali Ahundzade.htm")
    End Sub

    ''' <summary>
    ''' Ertuğrul appears here as a surname and also in Ertuğrul Gâzi; the two literals are distinct.
    ''' </summary>
    Private Sub MuhsinErtuğrulToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuhsinErtuğrulToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Muhsin Ertuğrul.htm")
    End Sub

    ''' <summary>
    ''' Bound only to the menu item whose name ends in 1.
    ''' </summary>
    Private Sub MustafaKemalAtatürkToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MustafaKemalAtatürkToolStripMenuItem1.Click
        ' The page name has no 1; the suffix belongs to the menu item only, and the literal leaves
        ' it out.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Mustafa Kemal Atatürk.htm")
    End Sub

    ''' <summary>
    ''' Münir follows Mustafa here because ü comes after u in Turkish order; Selçuk keeps its ç in
    ''' the literal.
    ''' </summary>
    Private Sub MünirNurettinSelçukToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MünirNurettinSelçukToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Münir Nurettin Selçuk.htm")
    End Sub

    ''' <summary>
    ''' A one-word page, so apart from the circumflex the literal matches the identifier.
    ''' </summary>
    Private Sub NaimaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaimaToolStripMenuItem.Click
        ' The page is "Nâima.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nâima.htm")
    End Sub

    ''' <summary>
    ''' Namık keeps its dotless ı in both places; only the â differs.
    ''' </summary>
    Private Sub NamıkKemalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NamıkKemalToolStripMenuItem.Click
        ' The page is "Nâmık Kemal.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nâmık Kemal.htm")
    End Sub

    ''' <summary>
    ''' Two plain words mapped in the usual way.
    ''' </summary>
    Private Sub NasreddinHocaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NasreddinHocaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nasreddin Hoca.htm")
    End Sub

    ''' <summary>
    ''' Asım in the identifier and Âsım in the literal; the dotless ı matches on both sides.
    ''' </summary>
    Private Sub NecipAsımBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NecipAsımBeyToolStripMenuItem.Click
        ' The page is "Necip Âsım Bey.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Necip Âsım Bey.htm")
    End Sub

    ''' <summary>
    ''' Of the three words, only Fâzıl differs from the identifier; Kısakürek matches.
    ''' </summary>
    Private Sub NecipFazılKısakürekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NecipFazılKısakürekToolStripMenuItem.Click
        ' The page is "Necip Fâzıl Kısakürek.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Necip Fâzıl Kısakürek.htm")
    End Sub

    ''' <summary>
    ''' A one-word page with plain letters only.
    ''' </summary>
    Private Sub NedimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NedimToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nedim.htm")
    End Sub

    ''' <summary>
    ''' The apostrophe in Nef'i sits inside the quotes, so Visual Basic reads it as part of the
    ''' string and not as the start of a comment; the identifier cannot contain it, so the member
    ''' name reads Nefi.
    ''' </summary>
    Private Sub NefiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NefiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nef'i.htm")
    End Sub

    ''' <summary>
    ''' Nizamülmülk is one word with two ü; no space is inserted.
    ''' </summary>
    Private Sub NizamülmülkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NizamülmülkToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Nizamülmülk.htm")
    End Sub

    ''' <summary>
    ''' ğ in the first word, and Han, which recurs in Satuk Buğra Han.
    ''' </summary>
    Private Sub OğuzHanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OğuzHanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Oğuz Han.htm")
    End Sub

    ''' <summary>
    ''' Sinanoğlu ends in oğlu, like Köroğlu and Dadaloğlu; here it is the second of two words.
    ''' </summary>
    Private Sub OktaySinanoğluToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OktaySinanoğluToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Oktay Sinanoğlu.htm")
    End Sub

    ''' <summary>
    ''' Bound only to the menu item whose name ends in 1.
    ''' </summary>
    Private Sub OsmanGâziToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanGâziToolStripMenuItem1.Click
        ' As with the Atatürk handler, the 1 stays in the member name and does not reach the file
        ' name, Osman Gâzi.htm.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Osman Gâzi.htm")
    End Sub

    ''' <summary>
    ''' Shares Osman with the handler above; each literal spells out its own page name in full.
    ''' </summary>
    Private Sub OsmanHamdiBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanHamdiBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Osman Hamdi Bey.htm")
    End Sub

    ''' <summary>
    ''' Ömer follows the O names, as in Turkish order; the Ö is kept in the literal.
    ''' </summary>
    Private Sub ÖmerSeyfettinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖmerSeyfettinToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ömer Seyfettin.htm")
    End Sub

    ''' <summary>
    ''' This and the İbniSina handler are the only two here whose pages contain a hyphen.
    ''' </summary>
    Private Sub PiriReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PiriReisToolStripMenuItem.Click
        ' The page is "Pîr-î Reis.htm", with a hyphen and circumflexes that the handler name
        ' lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Pîr-î Reis.htm")
    End Sub

    ''' <summary>
    ''' Râzî carries â and î, matching the identifier.
    ''' </summary>
    Private Sub RâzîToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RâzîToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Râzî.htm")
    End Sub

    ''' <summary>
    ''' Gökçen holds ö and ç; the page name is two words.
    ''' </summary>
    Private Sub SabihaGökçenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SabihaGökçenToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Sabiha Gökçen.htm")
    End Sub

    ''' <summary>
    ''' Three words, with ğ in the middle one.
    ''' </summary>
    Private Sub SatukBuğraHanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatukBuğraHanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Satuk Buğra Han.htm")
    End Sub

    ''' <summary>
    ''' Two words; Selçuk also appears as a surname in Münir Nurettin Selçuk.
    ''' </summary>
    Private Sub SelçukBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelçukBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Selçuk Bey.htm")
    End Sub

    ''' <summary>
    ''' Mehmet with t, Paşa with ş.
    ''' </summary>
    Private Sub SokolluMehmetPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SokolluMehmetPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Sokollu Mehmet Paşa.htm")
    End Sub

    ''' <summary>
    ''' Plain letters only, mapped in the usual way.
    ''' </summary>
    Private Sub SultanSencerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanSencerToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Sultan Sencer.htm")
    End Sub

    ''' <summary>
    ''' Süleyman appears in four page names here; each is a separate handler with its own literal.
    ''' </summary>
    Private Sub SüleymanÇelebiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SüleymanÇelebiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Süleyman Çelebi.htm")
    End Sub

    ''' <summary>
    ''' Two words, with ş in the second.
    ''' </summary>
    Private Sub SüleymanPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SüleymanPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Süleyman Paşa.htm")
    End Sub

    ''' <summary>
    ''' Ş names follow the S names, as in Turkish order; Şah Cihan starts with the capital Ş.
    ''' </summary>
    Private Sub ŞahCihanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞahCihanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şah Cihan.htm")
    End Sub

    ''' <summary>
    ''' Ahmet with t, as in Gedik Ahmet Paşa.
    ''' </summary>
    Private Sub ŞekerAhmetPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞekerAhmetPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şeker Ahmet Paşa.htm")
    End Sub

    ''' <summary>
    ''' Şemseddin starts this and the next page name; only the second word tells them apart.
    ''' </summary>
    Private Sub ŞemseddinFenarîToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞemseddinFenarîToolStripMenuItem.Click
        ' The page spells "Fenârî" with two circumflexes, while the handler name has only one.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şemseddin Fenârî.htm")
    End Sub

    Private Sub ŞemseddinSamiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞemseddinSamiToolStripMenuItem.Click
        ' The page is "Şemseddin Sâmi.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şemseddin Sâmi.htm")
    End Sub

    ''' <summary>
    ''' Şeyh starts three page names in a row here; all keep the Ş.
    ''' </summary>
    Private Sub ŞeyhEdebaliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞeyhEdebaliToolStripMenuItem.Click
        ' The page is "Şeyh Edebâli.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şeyh Edebâli.htm")
    End Sub

    Private Sub ŞeyhGalipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞeyhGalipToolStripMenuItem.Click
        ' The page is "Şeyh Gâlip.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şeyh Gâlip.htm")
    End Sub

    ''' <summary>
    ''' Matches its identifier letter for letter apart from the space.
    ''' </summary>
    Private Sub ŞeyhHamdullahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞeyhHamdullahToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şeyh Hamdullah.htm")
    End Sub

    ''' <summary>
    ''' Last handler in the class; like the others, it changes only what WebBrowser1 shows and keeps
    ''' no state of its own.
    ''' </summary>
    Private Sub ŞinasiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞinasiToolStripMenuItem.Click
        ' The page is "Şinâsi.htm", with a circumflex that the handler name lacks.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Şinâsi.htm")
    End Sub
End Class
