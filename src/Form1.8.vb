' Opens locally stored HTML articles in the form's WebBrowser1 control when menu items are
' clicked. Each of the 107 handlers is bound by its Handles clause to the Click event of one menu
' item. Each makes a single call to WebBrowser1.Navigate with a fixed absolute path, so the
' handlers share no state apart from the page the browser is showing. All paths start at
' C:\WINDOWS\system32\Dbs and branch into topic folders for personalities, culture and its
' sub-topics, Atatürk, and special studies. The folder tree on disk must match these literals
' letter for letter, and the handlers can run in any order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles binds this method to the Click event of that one menu item, so the method's own name
    ''' plays no part in the wiring. If the menu item is renamed, the Handles clause must be edited
    ''' as well, or the compiler rejects the reference.
    ''' </summary>
    Private Sub TanburiCemilBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TanburiCemilBeyToolStripMenuItem.Click
        ' The drive letter and Windows folder are written out literally, so an article opens only
        ' where this exact path exists. If the process runs as 32-bit on 64-bit Windows, Windows
        ' redirects system32 for that process. The Dbs tree must then exist in the folder that this
        ' process actually sees.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Tanburi Cemil Bey.htm")
    End Sub

    ''' <summary>
    ''' Click events are raised on the UI thread, which is why the handler may call WebBrowser1
    ''' directly. If this call were moved to a worker thread, it would have to be marshalled back
    ''' through the form with Invoke.
    ''' </summary>
    Private Sub TevfikFikretToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TevfikFikretToolStripMenuItem.Click
        ' Navigate only starts loading and returns at once, and the page appears later. Any code
        ' added after this call would run before the article is displayed and could not read its
        ' content yet.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Tevfik Fikret.htm")
    End Sub

    Private Sub TimurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimurToolStripMenuItem.Click
        ' Nothing checks that the file exists before navigating. A missing or renamed article is
        ' left to the browser control to report, and this handler does no check of its own.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Timur.htm")
    End Sub

    Private Sub TuğrulBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TuğrulBeyToolStripMenuItem.Click
        ' The ğ in both the member name and the path is real text: VB accepts it in identifiers,
        ' and on disk 'Tuğrul Bey.htm' and 'Tugrul Bey.htm' are different names. The file must
        ' keep the Turkish letter exactly.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Tuğrul Bey.htm")
    End Sub

    Private Sub TurgutReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurgutReisToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Turgut Reis.htm")
    End Sub

    Private Sub UlubatlıHasanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UlubatlıHasanToolStripMenuItem.Click
        ' The literal holds non-ASCII letters such as the dotless ı. The .vb source must stay in
        ' an encoding that preserves them, or the compiled string no longer matches the file name
        ' on disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ulubatlı Hasan.htm")
    End Sub

    Private Sub UluğBeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UluğBeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Uluğ Bey.htm")
    End Sub

    Private Sub VeledÇelebiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VeledÇelebiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Veled Çelebi.htm")
    End Sub

    Private Sub VezirTonyukukToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VezirTonyukukToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Vezir Tonyukuk.htm")
    End Sub

    Private Sub YahyaKemalBayatlıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YahyaKemalBayatlıToolStripMenuItem.Click
        ' The path, not the menu item's name, decides what opens. This item's name reads Bayatlı
        ' while the file is 'Yahya Kemal Beyatlı.htm', and only the literal has to match the disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Yahya Kemal Beyatlı.htm")
    End Sub

    Private Sub YaşarDoğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YaşarDoğuToolStripMenuItem.Click
        ' The Dbs root is repeated in each of the 107 literals rather than held in one field.
        ' Relocating the article tree therefore means changing every one of them.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Yaşar Doğu.htm")
    End Sub

    Private Sub YavuzSultanSelimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YavuzSultanSelimToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Yavuz Sultan Selim.htm")
    End Sub

    Private Sub YollugTiginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YollugTiginToolStripMenuItem.Click
        ' Renaming an article on disk requires changing only this literal. The menu item and
        ' method names can stay as they are, because nothing derives the path from them.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Yollug Tigin.htm")
    End Sub

    Private Sub YunusEmreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YunusEmreToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Yunus Emre.htm")
    End Sub

    Private Sub YusufAkçuraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YusufAkçuraToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Yusuf Akçura.htm")
    End Sub

    Private Sub YusufHasHacibToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YusufHasHacibToolStripMenuItem.Click
        ' Every personality article in this group sits directly in 'Büyük Türk Şahsiyetleri' with
        ' no subfolder, so each of these paths has exactly one folder level below Dbs.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Yusuf Has Hacib.htm")
    End Sub

    Private Sub ZiyaGökalpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZiyaGökalpToolStripMenuItem.Click
        ' This is the last handler pointing into the personalities folder. The handlers that
        ' follow use the 'Türklerde Kültür-Medeniyet' tree, whose articles sit one to three
        ' folders below Dbs.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ziya Gökalp.htm")
    End Sub

    Private Sub GökMedreseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GökMedreseToolStripMenuItem.Click
        ' Architecture articles sit two folders below Dbs, in 'Türklerde Kültür-Medeniyet\Büyük
        ' Türk Eserleri'. Moving either folder means editing every path in this group.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Büyük Türk Eserleri\Gök Medrese.htm")
    End Sub

    Private Sub İshakpaşaSarayıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İshakpaşaSarayıToolStripMenuItem.Click
        ' İ here is the Turkish capital dotted I, a different character from the Latin I, and the
        ' folder name on disk must use the same one.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Büyük Türk Eserleri\İshak Paşa Sarayı.htm")
    End Sub

    Private Sub OrhunKitaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrhunKitaToolStripMenuItem.Click
        ' The file name 'Orhun Kitâbeleri.htm' carries a circumflex â that the menu item's name
        ' leaves out. The literal must match the disk, not the identifier.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Büyük Türk Eserleri\Orhun Kitâbeleri.htm")
    End Sub

    Private Sub SelimiyeCamiiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelimiyeCamiiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Büyük Türk Eserleri\Selimiye Camii.htm")
    End Sub

    Private Sub SultanahmetCamiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanahmetCamiToolStripMenuItem.Click
        ' The item name ends in Cami but the file is 'Sultanahmet Camii.htm'. If the file were
        ' renamed to match the item, this handler would no longer open it.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Büyük Türk Eserleri\Sultanahmet Camii.htm")
    End Sub

    Private Sub TacMahalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TacMahalToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Büyük Türk Eserleri\Tac Mahal.htm")
    End Sub

    Private Sub TopkapıSarayıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopkapıSarayıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Büyük Türk Eserleri\Topkapı Sarayı.htm")
    End Sub

    Private Sub TürklerdeÇiniSanatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeÇiniSanatıToolStripMenuItem.Click
        ' The arts articles share the 'Türk Sanatları' folder, two levels below Dbs, and each file
        ' name there follows the 'Türklerde … Sanatı' pattern.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Sanatları\Türklerde Çini Sanatı.htm")
    End Sub

    Private Sub TürklerdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeToolStripMenuItem.Click
        ' Whatever the bare item name suggests, this handler opens the Ebru article. To find the
        ' handler for a given article, search the paths, not the method names.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Sanatları\Türklerde Ebru Sanatı.htm")
    End Sub

    Private Sub TürklerdeHalıSanatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeHalıSanatıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Sanatları\Türklerde Halı Sanatı.htm")
    End Sub

    Private Sub TürklerdeHatSanatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeHatSanatıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Sanatları\Türklerde Hat Sanatı.htm")
    End Sub

    Private Sub TürklerdeMinyatürSantıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeMinyatürSantıToolStripMenuItem.Click
        ' The item name has 'Santı' while the path has 'Minyatür Sanatı.htm'. Only the path needs
        ' to agree with the file on disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Sanatları\Türklerde Minyatür Sanatı.htm")
    End Sub

    Private Sub TürklerdeTezhipSanatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeTezhipSanatıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Sanatları\Türklerde Tezhip Sanatı.htm")
    End Sub

    Private Sub TürkMüziğiTarihiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkMüziğiTarihiToolStripMenuItem.Click
        ' The item for music history opens 'Türk Müziği.htm', which shares its name with its
        ' folder. Instrument articles live one level deeper, in 'Türk Müziği Çalgıları'.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği.htm")
    End Sub

    Private Sub BağlamaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BağlamaToolStripMenuItem.Click
        ' Worked depth: below Dbs this path passes through three folders, 'Türklerde
        ' Kültür-Medeniyet', 'Türk Müziği' and 'Türk Müziği Çalgıları', before reaching
        ' 'Bağlama.htm'. The other instrument handlers use the same three folders.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Bağlama.htm")
    End Sub

    Private Sub KânunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KânunToolStripMenuItem.Click
        ' The â in Kânun, and in Lâvta further on, must be stored in the file names exactly as
        ' written here.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Kânun.htm")
    End Sub

    Private Sub KemanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KemanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Keman.htm")
    End Sub

    Private Sub KemençeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KemençeToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Kemençe.htm")
    End Sub

    Private Sub KopuzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopuzToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Kopuz.htm")
    End Sub

    Private Sub KudümToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KudümToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Kudüm.htm")
    End Sub

    Private Sub LâvtaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LâvtaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Lâvta.htm")
    End Sub

    Private Sub NeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeyToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Ney.htm")
    End Sub

    Private Sub TanburToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TanburToolStripMenuItem.Click
        ' 'Tanbur.htm' is an instrument file in the Çalgıları folder and is distinct from 'Tanburi
        ' Cemil Bey.htm' in the personalities folder. The two handlers do not share a path.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Tanbur.htm")
    End Sub

    Private Sub UdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UdToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Türk Müziği Çalgıları\Ud.htm")
    End Sub

    Private Sub MehterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MehterToolStripMenuItem.Click
        ' Unlike the instruments, Mehter has its own folder holding a file of the same name, so
        ' its path repeats the name as 'Mehter\Mehter.htm'.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Müziği\Mehter\Mehter.htm")
    End Sub

    Private Sub TürkMutfakKültürüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkMutfakKültürüToolStripMenuItem.Click
        ' The cuisine overview is 'Türk Mutfağı.htm' inside the 'Türk Mutfağı' folder. Each dish
        ' handler below adds its own subfolder, for example 'Türk Mutfağı\Kebap\Kebap.htm'.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Mutfağı\Türk Mutfağı.htm")
    End Sub

    Private Sub TürkKahvesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkKahvesiToolStripMenuItem.Click
        ' Worked example: this path runs 'Türklerde Kültür-Medeniyet\Türk Mutfağı\Türk
        ' Kahvesi\Türk Kahvesi.htm', three levels below Dbs, because the coffee article has its
        ' own folder like the dishes that follow.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Mutfağı\Türk Kahvesi\Türk Kahvesi.htm")
    End Sub

    Private Sub KebapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KebapToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Mutfağı\Kebap\Kebap.htm")
    End Sub

    Private Sub BaklavaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaklavaToolStripMenuItem.Click
        ' Baklava, like Kebap and Lokum, is stored as a folder and a file of the same name inside
        ' 'Türk Mutfağı'. Renaming the folder alone would break the path.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Mutfağı\Baklava\Baklava.htm")
    End Sub

    Private Sub LokumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LokumToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Mutfağı\Lokum\Lokum.htm")
    End Sub

    Private Sub İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem.Click
        ' Literature articles lie directly in 'Türk Edebiyatı', with no folder per article, unlike
        ' the cuisine entries above.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Edebiyatı\İslamiyet Öncesi Türk Edebiyatı.htm")
    End Sub

    Private Sub İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Edebiyatı\İslamiyet Sonrası Türk Edebiyatı.htm")
    End Sub

    Private Sub ModernTürkEdebiyatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModernTürkEdebiyatıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Edebiyatı\Modern Türk Edebiyatı.htm")
    End Sub

    Private Sub AlpErTungaDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlpErTungaDestanıToolStripMenuItem.Click
        ' The epics in 'Türk Destanları' all sit side by side in one folder, so every file name
        ' there must be unique within that folder.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Alp Er Tunga Destanı.htm")
    End Sub

    Private Sub AltayYaratılışDestanlarıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltayYaratılışDestanlarıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Altay Yaratılış Destanları.htm")
    End Sub

    Private Sub BozkurtDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BozkurtDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Bozkurt Destanı.htm")
    End Sub

    Private Sub ErgenekonDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErgenekonDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Ergenekon Destanı.htm")
    End Sub

    Private Sub GöçDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GöçDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Göç Destanı.htm")
    End Sub

    Private Sub KarcaBeyDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KarcaBeyDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Karca Bey Destanı.htm")
    End Sub

    Private Sub KöroğluDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KöroğluDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Köroğlu Destanı.htm")
    End Sub

    Private Sub ManasDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManasDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Manas Destanı.htm")
    End Sub

    Private Sub MeteDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeteDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Mete Destanı.htm")
    End Sub

    Private Sub OğuzKağanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OğuzKağanToolStripMenuItem.Click
        ' The item name lacks the word 'Destanı' that the file name carries. The file that must
        ' exist is 'Oğuz Kağan Destanı.htm'.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Oğuz Kağan Destanı.htm")
    End Sub

    Private Sub SatukBuğraHanDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatukBuğraHanDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Satuk Buğra Han Destanı.htm")
    End Sub

    Private Sub ŞuDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞuDestanıToolStripMenuItem.Click
        ' Ş is a distinct letter from S, and this file name must begin with it on disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Şu Destanı.htm")
    End Sub

    Private Sub TüreyişDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TüreyişDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Türeyiş Destanı.htm")
    End Sub

    Private Sub YaratılışDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YaratılışDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Destanları\Yaratılış Destanı.htm")
    End Sub

    Private Sub GirişToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GirişToolStripMenuItem.Click
        ' 'Giriş.htm' is a generic name that resolves to the Dede Korkut introduction only because
        ' of its folder. Copying this path for another section's introduction would open this same
        ' file.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Giriş.htm")
    End Sub

    Private Sub DirseHanOğluBoğaçHanDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirseHanOğluBoğaçHanDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Dirse Han Oğlu Boğaç Han Destanı.htm")
    End Sub

    Private Sub SalurKaznınToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalurKaznınToolStripMenuItem.Click
        ' The apostrophe inside the string is ordinary text, because in VB a ' starts a comment
        ' only outside a string literal. The file on disk must contain the same straight
        ' apostrophe.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Salur Kazan'ın Evinin Yağmalandığı Destan.htm")
    End Sub

    Private Sub KamPüreninToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KamPüreninToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Kam Püre'nin Oğlu Bamsı Beyrek Destanı.htm")
    End Sub

    Private Sub KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Kazan Bey Oğlu Uruz Bey'in Esir Olduğu Destan.htm")
    End Sub

    Private Sub DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Duha Koca Oğlu Deli Dumrul Destanı.htm")
    End Sub

    Private Sub KanglıKocaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KanglıKocaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Kanglı Koca Oğlu Kan Turalı Destanı.htm")
    End Sub

    Private Sub KazılıkKocaOğluYigenekDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KazılıkKocaOğluYigenekDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Kazılık Koca Oğlu Yigenek Destanı.htm")
    End Sub

    Private Sub BasatınTepegözüÖldürdüğüDestanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BasatınTepegözüÖldürdüğüDestanToolStripMenuItem.Click
        ' This file name holds two apostrophes, in 'Basat'ın' and 'Tepegöz'ü', and each must be
        ' present on disk in the same form.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Basat'ın Tepegöz'ü Öldürdüğü Destan.htm")
    End Sub

    Private Sub BegilOğluEmreninDestanıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BegilOğluEmreninDestanıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Begil Oğlu Emren'in Destanı.htm")
    End Sub

    Private Sub UşunKocaOğluSeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UşunKocaOğluSeToolStripMenuItem.Click
        ' The menu item name stops at 'Se', while the path names the whole article, 'Uşun Koca
        ' Oğlu Seğrek Destanı.htm'.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Uşun Koca Oğlu Seğrek Destanı.htm")
    End Sub

    Private Sub SalurKazanEsirOlupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalurKazanEsirOlupToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Salur Kazan Esir Olup Oğlu Uruz'un Çıkardığı Destan.htm")
    End Sub

    Private Sub DışOğuzunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DışOğuzunToolStripMenuItem.Click
        ' Worked length: 24 characters for 'C:\WINDOWS\system32\Dbs\', plus 27 for the culture
        ' folder, 23 for 'Dede Korkut Hikayeleri\' and 58 for the file name, gives 132. That is
        ' well under the classic 260-character Windows path limit, even at this depth.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Dede Korkut Hikayeleri\Dış Oğuz'un İç Oğuz'a Âsi Olup Beyrek'in Öldüğü Destan.htm")
    End Sub

    Private Sub TürkEviToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkEviToolStripMenuItem.Click
        ' Türk Evi, like Türk Hamamı below, has a folder containing a file of the same name, so
        ' its path names the topic twice.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Evi\Türk Evi.htm")
    End Sub

    Private Sub TürkHamamıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkHamamıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türk Hamamı\Türk Hamamı.htm")
    End Sub

    Private Sub EskiTürkGelenekleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EskiTürkGelenekleriToolStripMenuItem.Click
        ' This article sits directly in the culture folder, one level below Dbs, with no subfolder
        ' of its own. The same holds for the Tanrı İnancı, Nasreddin Hoca and Kımız pages.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Eski Türk Gelenekleri.htm")
    End Sub

    Private Sub EskiTürklerdeTanrıİnancıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EskiTürklerdeTanrıİnancıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Eski Türklerde Tanrı İnancı.htm")
    End Sub

    Private Sub TürklerdeBayrakToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeBayrakToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Bayrak\Türklerde Bayrak.htm")
    End Sub

    Private Sub TürklerdeAskerlikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeAskerlikToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Askerlik\Türklerde Askerlik.htm")
    End Sub

    Private Sub TürklerdeOkçulukToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerdeOkçulukToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Okçuluk\Türklerde Okçuluk.htm")
    End Sub

    Private Sub NevruzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NevruzToolStripMenuItem.Click
        ' Nevruz uses the folder-plus-same-named-file layout, as do Güreş Sporu and Cirit Oyunu.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Nevruz\Nevruz.htm")
    End Sub

    Private Sub GüreşSporuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GüreşSporuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Güreş Sporu\Güreş Sporu.htm")
    End Sub

    Private Sub KaragözİleHacivatOyunuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaragözİleHacivatOyunuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Karagöz ile Hacivat Oyunu\Karagöz ile Hacivat Oyunu.htm")
    End Sub

    Private Sub NasreddinHocaFıkralarıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NasreddinHocaFıkralarıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Nasreddin Hoca Fıkraları.htm")
    End Sub

    Private Sub CiritOyunuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiritOyunuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Cirit Oyunu\Cirit Oyunu.htm")
    End Sub

    Private Sub KımızToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KımızToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Kımız.htm")
    End Sub

    Private Sub AtatürkünKronolojikHayatıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünKronolojikHayatıToolStripMenuItem.Click
        ' Atatürk articles share one flat 'Atatürk' folder directly under Dbs, and most file names
        ' begin with 'Atatürk'ün', apostrophe included.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Kronolojik Hayatı.htm")
    End Sub

    Private Sub AtatürkünİlkeleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünİlkeleriToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün İlkeleri.htm")
    End Sub

    Private Sub AtatürkünGençliğeHitabesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünGençliğeHitabesiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Gençliğe Hitabesi.htm")
    End Sub

    Private Sub AtatürkünTürklükÜzerineSözleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünTürklükÜzerineSözleriToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Türklük Üzerine Sözleri.htm")
    End Sub

    Private Sub AtatürkünBüyükNutkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünBüyükNutkuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Büyük Nutku.htm")
    End Sub

    Private Sub Atatürkün10YılNutkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Atatürkün10YılNutkuToolStripMenuItem.Click
        ' The name 'Atatürk'ün 10.Yıl Nutku.htm' has two dots, and Windows takes only the text
        ' after the last one, 'htm', as the extension. The file is therefore still recognised as
        ' an HTML page.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün 10.Yıl Nutku.htm")
    End Sub

    Private Sub AtatürkünBursaNutkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünBursaNutkuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Bursa Nutku.htm")
    End Sub

    Private Sub AtatürkünBalıkesirHutbesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünBalıkesirHutbesiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Balıkesir Hutbesi.htm")
    End Sub

    Private Sub AtatürkVeBozkurtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkVeBozkurtToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk ve Bozkurt.htm")
    End Sub

    Private Sub AtatürkVeTürkDünyasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkVeTürkDünyasıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk ve Türk Dünyası.htm")
    End Sub

    Private Sub ÇaresizsenÇareSensinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇaresizsenÇareSensinToolStripMenuItem.Click
        ' This file lacks the 'Atatürk'ün' prefix but lives in the same folder, and it is found by
        ' its exact title, 'Çaresizsen Çare Sensin.htm'.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Çaresizsen Çare Sensin.htm")
    End Sub

    Private Sub AtatürkünBüyüklükTanımıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünBüyüklükTanımıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Büyüklük Tanımı.htm")
    End Sub

    Private Sub AtatürkünTürkTanımıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtatürkünTürkTanımıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Atatürk\Atatürk'ün Türk Tanımı.htm")
    End Sub

    Private Sub TürkDünyasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkDünyasıToolStripMenuItem.Click
        ' Special studies start a separate 'Özel İncelemeler' tree under Dbs. 'Türk Dünyası' has a
        ' folder of its own holding a file of the same name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Dünyası\Türk Dünyası.htm")
    End Sub

    Private Sub KavimlerGöçüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KavimlerGöçüToolStripMenuItem.Click
        ' Historical events are grouped in 'Türk Tarihinin Önemli Olayları', two folders below
        ' Dbs, with each article stored directly in it.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinin Önemli Olayları\Kavimler Göçü.htm")
    End Sub

    Private Sub TalasSavaşıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TalasSavaşıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinin Önemli Olayları\Talas Savaşı.htm")
    End Sub

    Private Sub MalazgirtMeydanSavaşıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalazgirtMeydanSavaşıToolStripMenuItem.Click
        ' Like every handler here, this one only starts navigation and keeps no record of the
        ' choice in the form. The only trace of which article is open is the browser's own current
        ' address.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinin Önemli Olayları\Malazgirt Meydan Savaşı.htm")
    End Sub
End Class
