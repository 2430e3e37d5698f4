' Runs a browser form whose menu items and picture boxes each load one fixed HTML page from
' folders under C:\WINDOWS\system32\Dbs into WebBrowser1, while Timer1 rotates the image in
' PictureBox1 through a numbered set of JPEG files. Control comes only from events: Load opens a
' start page and primes backgroundNumber, each Timer1 tick advances backgroundNumber and picks the
' next image, and each click handler makes a single Navigate call with a hard-coded path.
' backgroundNumber is the only state the handlers share, and only Form1_Load and Timer1_Tick touch
' it. Each of the sixteen pages in the Tarihte Kurulmuş 16 Türk Devleti folder is opened by two
' handlers, one picture box and one menu item, which pass identical paths.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form.Load runs once, before the form first appears, so the start page and the starting value
    ''' of backgroundNumber are set before the user can click anything.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start page is read straight from disk. Every page and image path in this form is
        ' absolute and written out in full, with no shared base, so moving the Dbs folder means
        ' editing every Navigate and ImageLocation string.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\İstiklal Marşı.htm")
        ' If this runs before the first tick, backgroundNumber = 1 makes that tick show 2.jpg, not
        ' 1.jpg.
        backgroundNumber = 1
    End Sub

    ''' <summary>
    ''' Like every click handler in this form, it ignores sender and e, so the same page opens
    ''' whichever way the event is raised; this page sits directly in Dbs, not in a subfolder.
    ''' </summary>
    Private Sub HakkındaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HakkındaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Hakkında.htm")
    End Sub

    ''' <summary>
    ''' Cycles the background through twenty pictures, one per tick, named 1.jpg to 20.jpg. With
    ''' backgroundNumber starting at 0, ticks 1 to 20 show pictures 1 to 20 and tick 21 shows 1.jpg
    ''' again. The interval set on Timer1 alone decides how long each picture stays.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The increment comes before the tests, so between ticks backgroundNumber holds the number of
        ' the picture shown last and each tick moves to the next one. With the increment below the
        ' tests and backgroundNumber starting at 0, the first tick would match no branch and show no
        ' picture.
        backgroundNumber = backgroundNumber + 1
        ' The twenty tests are separate If blocks rather than ElseIf. That works because, as long
        ' as backgroundNumber changes only here and in Form1_Load, after the increment it holds
        ' one value from 1 to 20 and so matches exactly one block; a stored 7 becomes 8 and only
        ' the 8.jpg block runs.
        If backgroundNumber = 1 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\1.jpg"
        End If
        If backgroundNumber = 2 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\2.jpg"
        End If
        If backgroundNumber = 3 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\3.jpg"
        End If
        If backgroundNumber = 4 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\4.jpg"
        End If
        If backgroundNumber = 5 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\5.jpg"
        End If
        If backgroundNumber = 6 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\6.jpg"
        End If
        If backgroundNumber = 7 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\7.jpg"
        End If
        If backgroundNumber = 8 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\8.jpg"
        End If
        If backgroundNumber = 9 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\9.jpg"
        End If
        If backgroundNumber = 10 Then
            ' From 10 on the file names have two digits, still written plainly with no leading
            ' zero, so 9.jpg is followed by 10.jpg on the next tick.
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\10.jpg"
        End If
        If backgroundNumber = 11 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\11.jpg"
        End If
        If backgroundNumber = 12 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\12.jpg"
        End If
        If backgroundNumber = 13 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\13.jpg"
        End If
        If backgroundNumber = 14 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\14.jpg"
        End If
        If backgroundNumber = 15 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\15.jpg"
        End If
        If backgroundNumber = 16 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\16.jpg"
        End If
        If backgroundNumber = 17 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\17.jpg"
        End If
        If backgroundNumber = 18 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\18.jpg"
        End If
        If backgroundNumber = 19 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\19.jpg"
        End If
        ' Adding a twenty-first picture means adding its block and moving the reset into it; with
        ' the reset left here the counter never passes 20, so 21.jpg would never be shown.
        If backgroundNumber = 20 Then
            PictureBox1.ImageLocation = "C:\WINDOWS\system32\Dbs\Görseller\Arka Planlar\20.jpg"
            ' The reset writes 0 rather than 1 because the next tick increments first: 0 becomes 1
            ' and shows 1.jpg, whereas a reset to 1 would skip to 2.jpg. No test matches 0, so no
            ' later block fires in this same tick.
            backgroundNumber = 0
        End If
    End Sub

    ''' <summary>
    ''' Picture boxes 2 to 17 each open one page from the Tarihte Kurulmuş 16 Türk Devleti folder,
    ''' and each path is repeated in one menu handler below (this one in
    ''' BüyükHunİmparatorluğuToolStripMenuItem_Click), so a renamed page must be changed in both
    ''' places.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Büyük Hun İmparatorluğu.htm")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Batı Hun İmparatorluğu.htm")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Avrupa Hun İmparatorluğu.htm")
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Ak Hun İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Its menu counterpart is GöktürkİmparatorluğuToolStripMenuItem_Click; the two strings must
    ''' stay identical for both controls to show the same page.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Göktürk İmparatorluğu.htm")
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Uygur Devleti.htm")
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Avar İmparatorluğu.htm")
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Hazar İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Opens the same file as KarahanlılarDevletiToolStripMenuItem_Click, so an edit to this path
    ''' needs the matching edit there.
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Karahanlılar Devleti.htm")
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Gazneliler Devleti.htm")
    End Sub

    ''' <summary>
    ''' The menu handler for this page is BüyükSelçukluİmparatorluğuToolStripMenuItem_Click; both
    ''' pass the same string.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Büyük Selçuklu İmparatorluğu.htm")
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Harezmşahlar Devleti.htm")
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Altınordu Devleti.htm")
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Büyük Timur İmparatorluğu.htm")
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Babür İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Last of the picture box handlers. Its page is the same one
    ''' OsmanlıTarihiToolStripMenuItem_Click opens, not a page from the Osmanlı Padişahları
    ''' subfolder.
    ''' </summary>
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' This handler and the three after it read from the Türkler Hakkında folder, and no other
    ''' handler in this form opens any of these four pages, so each path appears only once.
    ''' </summary>
    Private Sub TürkAdıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkAdıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Hakkında\Türk Adı.htm")
    End Sub

    ''' <summary>
    ''' The file name ends in Anlamı while the handler name says Manası, so trace a menu item to its
    ''' page by the path, not by the handler name.
    ''' </summary>
    Private Sub TürkKelimesininManasıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkKelimesininManasıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Hakkında\Türk Kelimesinin Anlamı.htm")
    End Sub

    Private Sub TürkSoyuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürkSoyuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Hakkında\Türk Soyu.htm")
    End Sub

    ''' <summary>
    ''' Like the other three in this group, the path has no fallback: the page opens only if the
    ''' file exists under exactly this name.
    ''' </summary>
    Private Sub TürklerinAnayurduToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürklerinAnayurduToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Türkler Hakkında\Türklerin Anayurdu.htm")
    End Sub

    ''' <summary>
    ''' Opens the same file as PictureBox2_Click; keep the two strings identical so the menu and the
    ''' picture box agree.
    ''' </summary>
    Private Sub BüyükHunİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BüyükHunİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Büyük Hun İmparatorluğu.htm")
    End Sub

    Private Sub BatıHunİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatıHunİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Batı Hun İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Paired with PictureBox4_Click, which passes the same path.
    ''' </summary>
    Private Sub AvrupaHunİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvrupaHunİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Avrupa Hun İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' The handler name stops at AkHun, but the path names the full Ak Hun İmparatorluğu.htm file,
    ''' the same one PictureBox5_Click opens.
    ''' </summary>
    Private Sub AkHunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AkHunToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Ak Hun İmparatorluğu.htm")
    End Sub

    Private Sub GöktürkİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GöktürkİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Göktürk İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Same page as PictureBox7_Click, so renaming the file means editing both handlers.
    ''' </summary>
    Private Sub UygurDevletiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UygurDevletiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Uygur Devleti.htm")
    End Sub

    Private Sub AvarİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvarİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Avar İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Shares its path with PictureBox9_Click.
    ''' </summary>
    Private Sub HazarİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HazarİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Hazar İmparatorluğu.htm")
    End Sub

    Private Sub KarahanlılarDevletiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KarahanlılarDevletiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Karahanlılar Devleti.htm")
    End Sub

    ''' <summary>
    ''' Shares its path with PictureBox11_Click; the two must change together.
    ''' </summary>
    Private Sub GaznelilerDevletiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GaznelilerDevletiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Gazneliler Devleti.htm")
    End Sub

    Private Sub BüyükSelçukluİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BüyükSelçukluİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Büyük Selçuklu İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Although the handler name ends in İmparatorluğu, the path ends in Harezmşahlar Devleti.htm,
    ''' matching PictureBox13_Click, so the file on disk must carry the Devleti name for either
    ''' control to find it.
    ''' </summary>
    Private Sub HarezmşahlarİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HarezmşahlarİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Harezmşahlar Devleti.htm")
    End Sub

    Private Sub AltınorduDevletiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltınorduDevletiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Altınordu Devleti.htm")
    End Sub

    ''' <summary>
    ''' Paired with PictureBox15_Click, which opens the same Büyük Timur page.
    ''' </summary>
    Private Sub BüyükTimurİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BüyükTimurİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Büyük Timur İmparatorluğu.htm")
    End Sub

    Private Sub BabürİmparatorluğuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BabürİmparatorluğuToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Babür İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' Named after Osmanlı Tarihi, but it opens Osmanlı İmparatorluğu.htm, the same page as
    ''' PictureBox17_Click, and nothing from the Osmanlı Padişahları subfolder used by the handlers
    ''' after it.
    ''' </summary>
    Private Sub OsmanlıTarihiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanlıTarihiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı İmparatorluğu.htm")
    End Sub

    ''' <summary>
    ''' From here the handlers read one folder deeper, from Osmanlı Padişahları, and each of these
    ''' pages is opened by exactly one menu handler and by no picture box.
    ''' </summary>
    Private Sub OsmanGâziToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsmanGâziToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Osman Gâzi.htm")
    End Sub

    Private Sub OrhanGâziToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrhanGâziToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Orhan Gâzi.htm")
    End Sub

    ''' <summary>
    ''' File names in this subfolder keep the dot after the Roman numeral and, for some, a part in
    ''' parentheses; the string must match the file name character for character, the space before
    ''' the parenthesis included.
    ''' </summary>
    Private Sub SultanIMuradHüdavendigarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIMuradHüdavendigarToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Murad (Hüdâvendigar).htm")
    End Sub

    Private Sub SultanIBayezidYıldırımToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIBayezidYıldırımToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Bayezid (Yıldırım).htm")
    End Sub

    Private Sub SultanIMehmedÇelebiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIMehmedÇelebiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Mehmed (Çelebi).htm")
    End Sub

    Private Sub SultanIIMuradToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIMuradToolStripMenuItem.Click
        ' Not every file has a parenthesised part: this one ends right after the name, so copying
        ' the pattern of a neighbouring handler can yield a path with no file behind it.
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Murad.htm")
    End Sub

    Private Sub SultanIIMehmedFatihToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIMehmedFatihToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Mehmed (Fatih).htm")
    End Sub

    Private Sub SultanIIBayezidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIBayezidToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Bayezid.htm")
    End Sub

    Private Sub SultanISelimYavuzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanISelimYavuzToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Selim (Yavuz).htm")
    End Sub

    Private Sub SultanISüleymanKanuniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanISüleymanKanuniToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Süleyman (Kanuni).htm")
    End Sub

    Private Sub SultanIISelimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIISelimToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Selim.htm")
    End Sub

    Private Sub SultanIIIMuradToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIIMuradToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan III.Murad.htm")
    End Sub

    Private Sub SultanIIIMehmedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIIMehmedToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan III.Mehmed.htm")
    End Sub

    Private Sub SultanIAhmedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIAhmedToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Ahmed.htm")
    End Sub

    Private Sub SultanIMustafaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIMustafaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Mustafa.htm")
    End Sub

    Private Sub SultanIIOsmanGençToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIOsmanGençToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Osman (Genç).htm")
    End Sub

    Private Sub SultanIVMuradToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIVMuradToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan IV.Murad.htm")
    End Sub

    ''' <summary>
    ''' Files without a numeral, such as this one and the later Abdülmecid and Abdülaziz pages, use
    ''' Sultan, a space and the name, with no dot.
    ''' </summary>
    Private Sub SultanİbrahimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanİbrahimToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan İbrahim.htm")
    End Sub

    Private Sub SultanIVMehmedAvcıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIVMehmedAvcıToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan IV.Mehmed (Avcı).htm")
    End Sub

    Private Sub SultanIISüleymanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIISüleymanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Süleyman.htm")
    End Sub

    Private Sub SultanIIAhmedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIAhmedToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Ahmed.htm")
    End Sub

    Private Sub SultanIIMustafaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIMustafaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Mustafa.htm")
    End Sub

    Private Sub SultanIIIAhmedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIIAhmedToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan III.Ahmed.htm")
    End Sub

    Private Sub SultanIMahmudToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIMahmudToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Mahmud.htm")
    End Sub

    Private Sub SultanIIIOsmanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIIOsmanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan III.Osman.htm")
    End Sub

    Private Sub SultanIIIMustafaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIIMustafaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan III.Mustafa.htm")
    End Sub

    Private Sub SultanIAbdülhamidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIAbdülhamidToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan I.Abdülhamid.htm")
    End Sub

    Private Sub SultanIIISelimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIISelimToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan III.Selim.htm")
    End Sub

    Private Sub SultanIVMustafaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIVMustafaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan IV.Mustafa.htm")
    End Sub

    Private Sub SultanIIMahmudToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIMahmudToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Mahmud.htm")
    End Sub

    Private Sub SultanAbdülmecidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanAbdülmecidToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan Abdülmecid.htm")
    End Sub

    Private Sub SultanAbdülazizToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanAbdülazizToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan Abdülaziz.htm")
    End Sub

    ''' <summary>
    ''' The same name recurs under several numerals, so only the numeral tells pages such as Sultan
    ''' V.Murad.htm and Sultan IV.Murad.htm apart.
    ''' </summary>
    Private Sub SultanVMuradToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanVMuradToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan V.Murad.htm")
    End Sub

    Private Sub SultanIIAbdülhamidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanIIAbdülhamidToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan II.Abdülhamid.htm")
    End Sub

    Private Sub SultanVMehmedReşadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanVMehmedReşadToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan V.Mehmed (Reşad).htm")
    End Sub

    ''' <summary>
    ''' The last handler reading from Osmanlı Padişahları. Nothing lists the folder's files, so a
    ''' new page there needs its own menu item and its own handler with a written-out path.
    ''' </summary>
    Private Sub SultanVIMehmedVahdeddinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SultanVIMehmedVahdeddinToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Tarihte Kurulmuş 16 Türk Devleti\Osmanlı Padişahları\Sultan VI.Mehmed (Vahdeddin).htm")
    End Sub

    ''' <summary>
    ''' The remaining handlers read from the Büyük Türk Şahsiyetleri folder, one fixed page per menu
    ''' item, in the same single-call pattern as the rest of the form.
    ''' </summary>
    Private Sub AbdülhakHamitTarhanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbdülhakHamitTarhanToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Abdülhak Hamit Tarhan.htm")
    End Sub

    ''' <summary>
    ''' The path keeps the circumflex of the file name; with a plain a instead, the string would
    ''' name a different file.
    ''' </summary>
    Private Sub AbdülkadirMerâgiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbdülkadirMerâgiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Abdülkadir Merâgi.htm")
    End Sub

    Private Sub AhmetAğaoğluToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AhmetAğaoğluToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ahmet Ağaoğlu.htm")
    End Sub

    Private Sub AhmetCevdetPaşaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AhmetCevdetPaşaToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ahmet Cevdet Paşa.htm")
    End Sub

    Private Sub AhmetHamdiTanpınarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AhmetHamdiTanpınarToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ahmet Hamdi Tanpınar.htm")
    End Sub

    ''' <summary>
    ''' Like every click handler here, it only calls Navigate and touches no shared state, so these
    ''' handlers can be added, removed or reordered without affecting backgroundNumber or the image
    ''' rotation.
    ''' </summary>
    Private Sub AhmetMithatEfendiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AhmetMithatEfendiToolStripMenuItem.Click
        WebBrowser1.Navigate("C:\WINDOWS\system32\Dbs\Büyük Türk Şahsiyetleri\Ahmet Mithat Efendi.htm")
    End Sub
End Class
