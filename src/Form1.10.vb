Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler sends the browser to a fixed absolute path. The path string must match the file
    ''' on disk exactly, including spaces, accents and punctuation.
    ''' </summary>
    Private Sub PîrîReisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PîrîReisToolStripMenuItem.Click
        ' The Handles clause on the Sub line wires this method to the menu item's Click event, so
        ' no other registration is needed; sender and e are never read, and the only effect is to
        ' replace whatever page WebBrowser1 is showing.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Pîr-î Reis.htm")

    End Sub

    ''' <summary>
    ''' The trailing 1 is part of both the handler name and the menu item name; the Handles clause
    ''' must name a WithEvents member of Form1 spelled exactly PiyalePaşaToolStripMenuItem1, with
    ''' the ş, or the class will not compile.
    ''' </summary>
    Private Sub PiyalePaşaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PiyalePaşaToolStripMenuItem1.Click
        ' Backslashes need no escaping in a Visual Basic string literal, so the path is written as
        ' Windows shows it; the folder "Büyük Türk Şahsiyetleri" is shared by the six person
        ' handlers at the top of the class.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Piyale Paşa.htm")

    End Sub

    Private Sub SalihReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalihReisToolStripMenuItem1.Click
        ' Navigate only starts loading and returns at once; the document arrives later, so code
        ' added after this call cannot assume the new page is already displayed.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Salih Reis.htm")

    End Sub

    Private Sub SeydiAliReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeydiAliReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Seydi Ali Reis.htm")

    End Sub

    Private Sub TurgutReisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurgutReisToolStripMenuItem1.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Turgut Reis.htm")

    End Sub

    Private Sub UmurBeyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UmurBeyToolStripMenuItem1.Click
        ' The handlers share no field or counter; clicking menu items in any order simply shows
        ' the page for the most recent click.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Umur Bey.htm")

    End Sub
    Private Sub AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem.Click
        ' The handler name drops the spaces and the apostrophe of "Beylikleri'nde" because
        ' identifiers allow neither, while the single quote inside the double-quoted literal is
        ' ordinary text and does not start a comment.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Anadolu Beylikleri'nde Denizcilik ve İlk Türk Donanması.htm")
    End Sub

    Private Sub OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem.Click
        ' The naval articles repeat the prefix "Türklerde Kültür-Medeniyet\Türklerde Denizcilik\";
        ' the hyphen belongs to the folder name, and renaming that folder means editing every
        ' handler that spells out this prefix.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Osmanlı Denizciliği'nin Kuruluş ve Gelişimi.htm")

    End Sub

    Private Sub YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem.Click
        ' The file name begins with "16." but an identifier cannot start with a digit, so the
        ' handler name drops that prefix. Only the path must keep it.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\16.Yüzyıl Türk Denizciliği ve Bir Deniz İmparatorluğu.htm")

    End Sub

    Private Sub TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem.Click
        ' Both apostrophes here ("Gemileri'nin" and "Atlantik'teki") sit inside the string
        ' literal, so neither starts a comment; the handler name just leaves them out.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Korsan Gemileri'nin Akdeniz ve Atlantik'teki Faaliyetleri.htm")

    End Sub

    Private Sub TürklerVeEtrüsklerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerVeEtrüsklerToolStripMenuItem.Click
        ' Articles under "Türkler Ekstra" each sit in their own folder named like the page, so the
        ' name appears twice in the path.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Ekstra\Türkler ve Etrüskler\Türkler ve Etrüskler.htm")

    End Sub

    Private Sub KampusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KampusToolStripMenuItem.Click
        ' The handler name carries only "Kampus" while the path holds the full title, so the two
        ' are tied only by this line, and the menu item name gives no hint of which file opens.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Kampus Mauriakus Savaşı ve İtalya Seferi.htm")

    End Sub

    Private Sub KınalıHasanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KınalıHasanToolStripMenuItem.Click
        ' This page and the previous one come from "Özel İncelemeler\Türk Tarihinden Yaşanmış
        ' Olaylar", a branch separate from the naval events folder even though the two folder
        ' names look alike.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Özel İncelemeler\Türk Tarihinden Yaşanmış Olaylar\Kınalı Hasan.htm")

    End Sub

    Private Sub OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem.Click
        ' This page lives under its own top-level folder, not under the culture folder used by the
        ' naval articles.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı İmparatorluğu'nun Hüküm Sürdüğü Ülkeler ve Süreleri.htm")

    End Sub

    Private Sub ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem.Click
        ' The naval events pages add a third level, "Türk Denizcilik Tarihinden Yaşanmış Olaylar",
        ' below the naval folder; every handler from here through the İngiltere'deki page uses it.
        ' The identifier writes "ABDyi" because "ABD'yi" cannot appear in a name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\ABD'yi Dize Getiren İlk Büyük Kuvvet.htm")

    End Sub

    Private Sub AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem.Click
        ' The "ç" in "Açe'de" and the other Turkish letters are stored in the source text; if the
        ' file's encoding changes, the literal can change with it and stop matching the name on
        ' disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Açe'de Hutbeler Osmanlı Halifeleri Adına Okunuyor.htm")

    End Sub

    Private Sub AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem.Click
        ' Windows file lookup ignores letter case, but every other character, including the
        ' apostrophe in "Okyanusu'nda", has to match the disk name exactly.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Atlas Okyanusu'nda Bir Türk Ülkesi.htm")

    End Sub

    Private Sub BarbarosFransadaNamazKılarkenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarbarosFransadaNamazKılarkenToolStripMenuItem.Click
        ' This path uses a typographic closing quote (’) where the other paths use a straight
        ' apostrophe. The file on disk must use the same character or the page will not be found.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Barbaros Fransa’da Namaz Kılarken.htm")

    End Sub

    Private Sub CezayirdeTürkSevgisiHerYerdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezayirdeTürkSevgisiHerYerdeToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Cezayir'de Türk Sevgisi Her Yerde.htm")

    End Sub

    Private Sub CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Cezayir'in Osmanlı'ya Katılım Talep Ettiği Mektup.htm")

    End Sub

    Private Sub DenizlerinHeybetliPaşasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DenizlerinHeybetliPaşasıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Denizlerin Heybetli Paşası.htm")

    End Sub

    Private Sub DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem.Click
        ' The hyphen and the circumflexes in "Donanma-yı Hümâyûn" belong to the file name; the
        ' handler name drops the hyphen but keeps "Hümâyûn", because letters with diacritics are
        ' valid in identifiers.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Dünya'nın En Büyük Donanması Donanma-yı Hümâyûn.htm")

    End Sub

    Private Sub EgeAdalarındaTürkEgemenliğiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EgeAdalarındaTürkEgemenliğiToolStripMenuItem.Click
        ' "Ege Adalarında" has no apostrophe, so here the identifier and the file name differ only
        ' by spaces; no handler derives its path from its name, so these differences are harmless.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Ege Adalarında Türk Egemenliği.htm")

    End Sub

    Private Sub GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Göğsünde Ay Yıldızlı Osmanlı Nişanı Taşıyan Ünlü İngiliz Amiral.htm")

    End Sub

    Private Sub HintSeferleriVePortekizinÇöküşüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HintSeferleriVePortekizinÇöküşüToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Hint Seferleri ve Portekiz'in Çöküşü.htm")

    End Sub

    ''' <summary>
    ''' The dotted capital İ at the start of this identifier is a different letter from a plain I;
    ''' the Handles clause must use the same letter as the declared menu item.
    ''' </summary>
    Private Sub İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem.Click
        ' The dots in "S.O.S." do not change the file type: only the text after the last dot,
        ' ".htm", is the extension. The handler name writes "SOS" because identifiers cannot
        ' contain periods.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\İngiltere'nin S.O.S. Çağrısına Donanma-yı Hümâyûn'la Cevap.htm")

    End Sub

    Private Sub İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem.Click
        ' The file name puts an apostrophe inside "İrlandalılar'ın", but the handler writes
        ' "İrlandalıların", so copying the handler name into a path would silently lose that
        ' apostrophe.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\İrlandalılar'ın Osmanlılara Teşekkürü.htm")

    End Sub

    Private Sub İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem.Click
        ' The file name spells "Hayrettin" while the handler name uses "Hayreddin". Only the path
        ' string has to agree with the file on disk.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\İspanyol Futbol Takımı Deportivo ve Barbaros Hayrettin Paşa.htm")

    End Sub

    Private Sub İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem.Click
        ' "Topcubaşıyı" in the identifier and "Topcubaşı'yı" in the path differ only by the
        ' apostrophe, the same pattern as the other event titles.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\İspanyol Topcubaşı'yı Topa Koydurup Denize Attırdı.htm")

    End Sub

    Private Sub İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\İzlanda ve Atlantik'te Türk Korsanları.htm")

    End Sub

    Private Sub LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem.Click
        ' The comma is part of the file name and must stay in the path.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Lahey'de Yavuz Portresi, Barbaros Büstü.htm")

    End Sub

    Private Sub TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem.Click
        ' After this handler the naval paths stop using the events subfolder, so a new event page
        ' belongs above this point, with the full three-level prefix.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilik Tarihinden Yaşanmış Olaylar\Türk Korsanlarının İngiltere'deki Faaliyetleri.htm")

    End Sub

    Private Sub TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem.Click
        ' This page sits one level above the events folder used by the handlers before it,
        ' directly under the naval culture folder.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türklerde Denizcilik\Türk Denizcilerinin Kullandıkları Gemi Çeşitleri.htm")

    End Sub

    Private Sub TürklerVeİslâmiyetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerVeİslâmiyetToolStripMenuItem.Click
        ' Unlike the naval articles, these culture pages sit directly under "Türklerde
        ' Kültür-Medeniyet" with no further subfolder.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\Türkler ve İslâmiyet.htm")

    End Sub

    Private Sub İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem.Click
        ' This handler and the next share the "İlk Türk Devlet..." stem with the Türkler ve
        ' İslâmiyet page in the same culture folder; they are told apart only by the rest of the
        ' file name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\İlk Türk Devletlerinde Kültür ve Uygarlık.htm")

    End Sub

    Private Sub İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türklerde Kültür-Medeniyet\İlk Türk Devletlerinin Diğer Devletlerle İlişkileri.htm")

    End Sub

    ''' <summary>
    ''' This is the last handler. The Türkler Ekstra and Özel İncelemeler pages are scattered
    ''' through the class rather than grouped by folder, so searching for a folder name is the only
    ''' way to find every path under one branch.
    ''' </summary>
    Private Sub AltınElbiseliAdamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltınElbiseliAdamToolStripMenuItem.Click
        ' Same pattern as the Etruscan page: a folder under "Türkler Ekstra" holding a page of the
        ' same name.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Ekstra\Altın Elbiseli Adam\Altın Elbiseli Adam.htm")

    End Sub

End Class
