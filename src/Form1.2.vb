Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'BüyükTimurİmparatorluğuToolStripMenuItem
        '
        Me.BüyükTimurİmparatorluğuToolStripMenuItem.Name = "BüyükTimurİmparatorluğuToolStripMenuItem"
        Me.BüyükTimurİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BüyükTimurİmparatorluğuToolStripMenuItem.Text = "Büyük Timur İmparatorluğu"
        '
        'BabürİmparatorluğuToolStripMenuItem
        '
        Me.BabürİmparatorluğuToolStripMenuItem.Name = "BabürİmparatorluğuToolStripMenuItem"
        Me.BabürİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BabürİmparatorluğuToolStripMenuItem.Text = "Babür İmparatorluğu"
        '
        'OsmanlıİmparatorluğuToolStripMenuItem
        '
        Me.OsmanlıİmparatorluğuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OsmanlıTarihiToolStripMenuItem, Me.OsmanlıBaşkentleriToolStripMenuItem, Me.OsmanlıPadişahlarıToolStripMenuItem, Me.OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem, Me.OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem})
        Me.OsmanlıİmparatorluğuToolStripMenuItem.Name = "OsmanlıİmparatorluğuToolStripMenuItem"
        Me.OsmanlıİmparatorluğuToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.OsmanlıİmparatorluğuToolStripMenuItem.Text = "Osmanlı İmparatorluğu"
        '
        'OsmanlıTarihiToolStripMenuItem
        '
        Me.OsmanlıTarihiToolStripMenuItem.Name = "OsmanlıTarihiToolStripMenuItem"
        Me.OsmanlıTarihiToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.OsmanlıTarihiToolStripMenuItem.Text = "Osmanlı Tarihi"
        '
        'OsmanlıBaşkentleriToolStripMenuItem
        '
        Me.OsmanlıBaşkentleriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BursaToolStripMenuItem, Me.EdirneToolStripMenuItem, Me.İstanbulToolStripMenuItem})
        Me.OsmanlıBaşkentleriToolStripMenuItem.Name = "OsmanlıBaşkentleriToolStripMenuItem"
        Me.OsmanlıBaşkentleriToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.OsmanlıBaşkentleriToolStripMenuItem.Text = "Osmanlı Başkentleri"
        '
        'BursaToolStripMenuItem
        '
        Me.BursaToolStripMenuItem.Name = "BursaToolStripMenuItem"
        Me.BursaToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.BursaToolStripMenuItem.Text = "Bursa"
        '
        'EdirneToolStripMenuItem
        '
        Me.EdirneToolStripMenuItem.Name = "EdirneToolStripMenuItem"
        Me.EdirneToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.EdirneToolStripMenuItem.Text = "Edirne"
        '
        'İstanbulToolStripMenuItem
        '
        Me.İstanbulToolStripMenuItem.Name = "İstanbulToolStripMenuItem"
        Me.İstanbulToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.İstanbulToolStripMenuItem.Text = "İstanbul"
        '
        'OsmanlıPadişahlarıToolStripMenuItem
        '
        Me.OsmanlıPadişahlarıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OsmanGâziToolStripMenuItem, Me.OrhanGâziToolStripMenuItem, Me.SultanIMuradHüdavendigarToolStripMenuItem, Me.SultanIBayezidYıldırımToolStripMenuItem, Me.SultanIMehmedÇelebiToolStripMenuItem, Me.SultanIIMuradToolStripMenuItem, Me.SultanIIMehmedFatihToolStripMenuItem, Me.SultanIIBayezidToolStripMenuItem, Me.SultanISelimYavuzToolStripMenuItem, Me.SultanISüleymanKanuniToolStripMenuItem, Me.SultanIISelimToolStripMenuItem, Me.SultanIIIMuradToolStripMenuItem, Me.SultanIIIMehmedToolStripMenuItem, Me.SultanIAhmedToolStripMenuItem, Me.SultanIMustafaToolStripMenuItem, Me.SultanIIOsmanGençToolStripMenuItem, Me.SultanIVMuradToolStripMenuItem, Me.SultanİbrahimToolStripMenuItem, Me.SultanIVMehmedAvcıToolStripMenuItem, Me.SultanIISüleymanToolStripMenuItem, Me.SultanIIAhmedToolStripMenuItem, Me.SultanIIMustafaToolStripMenuItem, Me.SultanIIIAhmedToolStripMenuItem, Me.SultanIMahmudToolStripMenuItem, Me.SultanIIIOsmanToolStripMenuItem, Me.SultanIIIMustafaToolStripMenuItem, Me.SultanIAbdülhamidToolStripMenuItem, Me.SultanIIISelimToolStripMenuItem, Me.SultanIVMustafaToolStripMenuItem, Me.SultanIIMahmudToolStripMenuItem, Me.SultanAbdülmecidToolStripMenuItem, Me.SultanAbdülazizToolStripMenuItem, Me.SultanVMuradToolStripMenuItem, Me.SultanIIAbdülhamidToolStripMenuItem, Me.SultanVMehmedReşadToolStripMenuItem, Me.SultanVIMehmedVahdeddinToolStripMenuItem})
        Me.OsmanlıPadişahlarıToolStripMenuItem.Name = "OsmanlıPadişahlarıToolStripMenuItem"
        Me.OsmanlıPadişahlarıToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.OsmanlıPadişahlarıToolStripMenuItem.Text = "Osmanlı Padişahları"
        '
        'OsmanGâziToolStripMenuItem
        '
        Me.OsmanGâziToolStripMenuItem.Name = "OsmanGâziToolStripMenuItem"
        Me.OsmanGâziToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.OsmanGâziToolStripMenuItem.Text = "Osman Gâzi"
        '
        'OrhanGâziToolStripMenuItem
        '
        Me.OrhanGâziToolStripMenuItem.Name = "OrhanGâziToolStripMenuItem"
        Me.OrhanGâziToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.OrhanGâziToolStripMenuItem.Text = "Orhan Gâzi"
        '
        'SultanIMuradHüdavendigarToolStripMenuItem
        '
        Me.SultanIMuradHüdavendigarToolStripMenuItem.Name = "SultanIMuradHüdavendigarToolStripMenuItem"
        Me.SultanIMuradHüdavendigarToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIMuradHüdavendigarToolStripMenuItem.Text = "Sultan I.Murad (Hüdavendigâr)"
        '
        'SultanIBayezidYıldırımToolStripMenuItem
        '
        Me.SultanIBayezidYıldırımToolStripMenuItem.Name = "SultanIBayezidYıldırımToolStripMenuItem"
        Me.SultanIBayezidYıldırımToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIBayezidYıldırımToolStripMenuItem.Text = "Sultan I.Bayezid (Yıldırım)"
        '
        'SultanIMehmedÇelebiToolStripMenuItem
        '
        Me.SultanIMehmedÇelebiToolStripMenuItem.Name = "SultanIMehmedÇelebiToolStripMenuItem"
        Me.SultanIMehmedÇelebiToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIMehmedÇelebiToolStripMenuItem.Text = "Sultan I.Mehmed (Çelebi)"
        '
        'SultanIIMuradToolStripMenuItem
        '
        Me.SultanIIMuradToolStripMenuItem.Name = "SultanIIMuradToolStripMenuItem"
        Me.SultanIIMuradToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIMuradToolStripMenuItem.Text = "Sultan II.Murad"
        '
        'SultanIIMehmedFatihToolStripMenuItem
        '
        Me.SultanIIMehmedFatihToolStripMenuItem.Name = "SultanIIMehmedFatihToolStripMenuItem"
        Me.SultanIIMehmedFatihToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIMehmedFatihToolStripMenuItem.Text = "Sultan II.Mehmed (Fatih)"
        '
        'SultanIIBayezidToolStripMenuItem
        '
        Me.SultanIIBayezidToolStripMenuItem.Name = "SultanIIBayezidToolStripMenuItem"
        Me.SultanIIBayezidToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIBayezidToolStripMenuItem.Text = "Sultan II.Bayezid"
        '
        'SultanISelimYavuzToolStripMenuItem
        '
        Me.SultanISelimYavuzToolStripMenuItem.Name = "SultanISelimYavuzToolStripMenuItem"
        Me.SultanISelimYavuzToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanISelimYavuzToolStripMenuItem.Text = "Sultan I.Selim (Yavuz)"
        '
        'SultanISüleymanKanuniToolStripMenuItem
        '
        Me.SultanISüleymanKanuniToolStripMenuItem.Name = "SultanISüleymanKanuniToolStripMenuItem"
        Me.SultanISüleymanKanuniToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanISüleymanKanuniToolStripMenuItem.Text = "Sultan I.Süleyman (Kanuni)"
        '
        'SultanIISelimToolStripMenuItem
        '
        Me.SultanIISelimToolStripMenuItem.Name = "SultanIISelimToolStripMenuItem"
        Me.SultanIISelimToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIISelimToolStripMenuItem.Text = "Sultan II.Selim"
        '
        'SultanIIIMuradToolStripMenuItem
        '
        Me.SultanIIIMuradToolStripMenuItem.Name = "SultanIIIMuradToolStripMenuItem"
        Me.SultanIIIMuradToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIIMuradToolStripMenuItem.Text = "Sultan III.Murad"
        '
        'SultanIIIMehmedToolStripMenuItem
        '
        Me.SultanIIIMehmedToolStripMenuItem.Name = "SultanIIIMehmedToolStripMenuItem"
        Me.SultanIIIMehmedToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIIMehmedToolStripMenuItem.Text = "Sultan III.Mehmed"
        '
        'SultanIAhmedToolStripMenuItem
        '
        Me.SultanIAhmedToolStripMenuItem.Name = "SultanIAhmedToolStripMenuItem"
        Me.SultanIAhmedToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIAhmedToolStripMenuItem.Text = "Sultan I.Ahmed"
        '
        'SultanIMustafaToolStripMenuItem
        '
        Me.SultanIMustafaToolStripMenuItem.Name = "SultanIMustafaToolStripMenuItem"
        Me.SultanIMustafaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIMustafaToolStripMenuItem.Text = "Sultan I.Mustafa"
        '
        'SultanIIOsmanGençToolStripMenuItem
        '
        Me.SultanIIOsmanGençToolStripMenuItem.Name = "SultanIIOsmanGençToolStripMenuItem"
        Me.SultanIIOsmanGençToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIOsmanGençToolStripMenuItem.Text = "Sultan II.Osman (Genç)"
        '
        'SultanIVMuradToolStripMenuItem
        '
        Me.SultanIVMuradToolStripMenuItem.Name = "SultanIVMuradToolStripMenuItem"
        Me.SultanIVMuradToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIVMuradToolStripMenuItem.Text = "Sultan IV.Murad"
        '
        'SultanİbrahimToolStripMenuItem
        '
        Me.SultanİbrahimToolStripMenuItem.Name = "SultanİbrahimToolStripMenuItem"
        Me.SultanİbrahimToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanİbrahimToolStripMenuItem.Text = "Sultan İbrahim"
        '
        'SultanIVMehmedAvcıToolStripMenuItem
        '
        Me.SultanIVMehmedAvcıToolStripMenuItem.Name = "SultanIVMehmedAvcıToolStripMenuItem"
        Me.SultanIVMehmedAvcıToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIVMehmedAvcıToolStripMenuItem.Text = "Sultan IV.Mehmed (Avcı)"
        '
        'SultanIISüleymanToolStripMenuItem
        '
        Me.SultanIISüleymanToolStripMenuItem.Name = "SultanIISüleymanToolStripMenuItem"
        Me.SultanIISüleymanToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIISüleymanToolStripMenuItem.Text = "Sultan II.Süleyman"
        '
        'SultanIIAhmedToolStripMenuItem
        '
        Me.SultanIIAhmedToolStripMenuItem.Name = "SultanIIAhmedToolStripMenuItem"
        Me.SultanIIAhmedToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIAhmedToolStripMenuItem.Text = "Sultan II.Ahmed"
        '
        'SultanIIMustafaToolStripMenuItem
        '
        Me.SultanIIMustafaToolStripMenuItem.Name = "SultanIIMustafaToolStripMenuItem"
        Me.SultanIIMustafaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIMustafaToolStripMenuItem.Text = "Sultan II.Mustafa"
        '
        'SultanIIIAhmedToolStripMenuItem
        '
        Me.SultanIIIAhmedToolStripMenuItem.Name = "SultanIIIAhmedToolStripMenuItem"
        Me.SultanIIIAhmedToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIIAhmedToolStripMenuItem.Text = "Sultan III.Ahmed"
        '
        'SultanIMahmudToolStripMenuItem
        '
        Me.SultanIMahmudToolStripMenuItem.Name = "SultanIMahmudToolStripMenuItem"
        Me.SultanIMahmudToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIMahmudToolStripMenuItem.Text = "Sultan I.Mahmud"
        '
        'SultanIIIOsmanToolStripMenuItem
        '
        Me.SultanIIIOsmanToolStripMenuItem.Name = "SultanIIIOsmanToolStripMenuItem"
        Me.SultanIIIOsmanToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIIOsmanToolStripMenuItem.Text = "Sultan III.Osman"
        '
        'SultanIIIMustafaToolStripMenuItem
        '
        Me.SultanIIIMustafaToolStripMenuItem.Name = "SultanIIIMustafaToolStripMenuItem"
        Me.SultanIIIMustafaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIIMustafaToolStripMenuItem.Text = "Sultan III.Mustafa"
        '
        'SultanIAbdülhamidToolStripMenuItem
        '
        Me.SultanIAbdülhamidToolStripMenuItem.Name = "SultanIAbdülhamidToolStripMenuItem"
        Me.SultanIAbdülhamidToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIAbdülhamidToolStripMenuItem.Text = "Sultan I.Abdülhamid"
        '
        'SultanIIISelimToolStripMenuItem
        '
        Me.SultanIIISelimToolStripMenuItem.Name = "SultanIIISelimToolStripMenuItem"
        Me.SultanIIISelimToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIISelimToolStripMenuItem.Text = "Sultan III.Selim"
        '
        'SultanIVMustafaToolStripMenuItem
        '
        Me.SultanIVMustafaToolStripMenuItem.Name = "SultanIVMustafaToolStripMenuItem"
        Me.SultanIVMustafaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIVMustafaToolStripMenuItem.Text = "Sultan IV.Mustafa"
        '
        'SultanIIMahmudToolStripMenuItem
        '
        Me.SultanIIMahmudToolStripMenuItem.Name = "SultanIIMahmudToolStripMenuItem"
        Me.SultanIIMahmudToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIMahmudToolStripMenuItem.Text = "Sultan II.Mahmud"
        '
        'SultanAbdülmecidToolStripMenuItem
        '
        Me.SultanAbdülmecidToolStripMenuItem.Name = "SultanAbdülmecidToolStripMenuItem"
        Me.SultanAbdülmecidToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanAbdülmecidToolStripMenuItem.Text = "Sultan Abdülmecid"
        '
        'SultanAbdülazizToolStripMenuItem
        '
        Me.SultanAbdülazizToolStripMenuItem.Name = "SultanAbdülazizToolStripMenuItem"
        Me.SultanAbdülazizToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanAbdülazizToolStripMenuItem.Text = "Sultan Abdülaziz"
        '
        'SultanVMuradToolStripMenuItem
        '
        Me.SultanVMuradToolStripMenuItem.Name = "SultanVMuradToolStripMenuItem"
        Me.SultanVMuradToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanVMuradToolStripMenuItem.Text = "Sultan V.Murad"
        '
        'SultanIIAbdülhamidToolStripMenuItem
        '
        Me.SultanIIAbdülhamidToolStripMenuItem.Name = "SultanIIAbdülhamidToolStripMenuItem"
        Me.SultanIIAbdülhamidToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanIIAbdülhamidToolStripMenuItem.Text = "Sultan II.Abdülhamid"
        '
        'SultanVMehmedReşadToolStripMenuItem
        '
        Me.SultanVMehmedReşadToolStripMenuItem.Name = "SultanVMehmedReşadToolStripMenuItem"
        Me.SultanVMehmedReşadToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanVMehmedReşadToolStripMenuItem.Text = "Sultan V.Mehmed (Reşad)"
        '
        'SultanVIMehmedVahdeddinToolStripMenuItem
        '
        Me.SultanVIMehmedVahdeddinToolStripMenuItem.Name = "SultanVIMehmedVahdeddinToolStripMenuItem"
        Me.SultanVIMehmedVahdeddinToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SultanVIMehmedVahdeddinToolStripMenuItem.Text = "Sultan VI.Mehmed (Vahdeddin)"
        '
        'OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem
        '
        Me.OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem.Name = "OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem"
        Me.OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem.Text = "Osmanlı Seferlerinin Lojistik Desteği"
        '
        'OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem
        '
        Me.OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem.Name = "OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem"
        Me.OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem.Text = "Osmanlı İmparatorluğu'nun Hüküm Sürdüğü Ülkeler ve Süreleri"
        '
        'BüyükTürkŞahsiyetleriToolStripMenuItem
        '
        Me.BüyükTürkŞahsiyetleriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AToolStripMenuItem, Me.BToolStripMenuItem, Me.CToolStripMenuItem, Me.ÇToolStripMenuItem, Me.DToolStripMenuItem, Me.EToolStripMenuItem, Me.FToolStripMenuItem, Me.GToolStripMenuItem, Me.HToolStripMenuItem, Me.harf1ToolStripMenuItem, Me.harf2ToolStripMenuItem, Me.JToolStripMenuItem, Me.KToolStripMenuItem, Me.LToolStripMenuItem, Me.MToolStripMenuItem, Me.NToolStripMenuItem, Me.OToolStripMenuItem, Me.ÖToolStripMenuItem, Me.PToolStripMenuItem, Me.RToolStripMenuItem, Me.SToolStripMenuItem, Me.ŞToolStripMenuItem, Me.TToolStripMenuItem, Me.UToolStripMenuItem, Me.ÜToolStripMenuItem, Me.VToolStripMenuItem, Me.YToolStripMenuItem, Me.ZToolStripMenuItem})
        Me.BüyükTürkŞahsiyetleriToolStripMenuItem.Name = "BüyükTürkŞahsiyetleriToolStripMenuItem"
        Me.BüyükTürkŞahsiyetleriToolStripMenuItem.Size = New System.Drawing.Size(130, 20)
        Me.BüyükTürkŞahsiyetleriToolStripMenuItem.Text = "Büyük Türk Şahsiyetleri"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbdülhakHamitTarhanToolStripMenuItem, Me.AbdülkadirMerâgiToolStripMenuItem, Me.AhmetAğaoğluToolStripMenuItem, Me.AhmetCevdetPaşaToolStripMenuItem, Me.AhmetHamdiTanpınarToolStripMenuItem, Me.AhmetMithatEfendiToolStripMenuItem, Me.AhmetVefikPaşaToolStripMenuItem, Me.AhmetYeseviToolStripMenuItem, Me.AkşemseddinToolStripMenuItem, Me.ÂlemgirŞahToolStripMenuItem, Me.AliKuşçuToolStripMenuItem, Me.AliMacarReisToolStripMenuItem, Me.AliŞirNevaiToolStripMenuItem, Me.AlpTeginToolStripMenuItem, Me.AlparslanToolStripMenuItem, Me.AlparslanTürkeşToolStripMenuItem, Me.ÂşıkVeyselToolStripMenuItem, Me.AttiToolStripMenuItem, Me.AydınReisToolStripMenuItem})
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.AToolStripMenuItem.Text = "A            "
        '
        'AbdülhakHamitTarhanToolStripMenuItem
        '
        Me.AbdülhakHamitTarhanToolStripMenuItem.Name = "AbdülhakHamitTarhanToolStripMenuItem"
        Me.AbdülhakHamitTarhanToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AbdülhakHamitTarhanToolStripMenuItem.Text = "Abdülhak Hamit Tarhan"
        '
        'AbdülkadirMerâgiToolStripMenuItem
        '
        Me.AbdülkadirMerâgiToolStripMenuItem.Name = "AbdülkadirMerâgiToolStripMenuItem"
        Me.AbdülkadirMerâgiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AbdülkadirMerâgiToolStripMenuItem.Text = "Abdülkadir Merâgi"
        '
        'AhmetAğaoğluToolStripMenuItem
        '
        Me.AhmetAğaoğluToolStripMenuItem.Name = "AhmetAğaoğluToolStripMenuItem"
        Me.AhmetAğaoğluToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AhmetAğaoğluToolStripMenuItem.Text = "Ahmet Ağaoğlu"
        '
        'AhmetCevdetPaşaToolStripMenuItem
        '
        Me.AhmetCevdetPaşaToolStripMenuItem.Name = "AhmetCevdetPaşaToolStripMenuItem"
        Me.AhmetCevdetPaşaToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AhmetCevdetPaşaToolStripMenuItem.Text = "Ahmet Cevdet Paşa"
        '
        'AhmetHamdiTanpınarToolStripMenuItem
        '
        Me.AhmetHamdiTanpınarToolStripMenuItem.Name = "AhmetHamdiTanpınarToolStripMenuItem"
        Me.AhmetHamdiTanpınarToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AhmetHamdiTanpınarToolStripMenuItem.Text = "Ahmet Hamdi Tanpınar"
        '
        'AhmetMithatEfendiToolStripMenuItem
        '
        Me.AhmetMithatEfendiToolStripMenuItem.Name = "AhmetMithatEfendiToolStripMenuItem"
        Me.AhmetMithatEfendiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AhmetMithatEfendiToolStripMenuItem.Text = "Ahmet Mithat Efendi"
        '
        'AhmetVefikPaşaToolStripMenuItem
        '
        Me.AhmetVefikPaşaToolStripMenuItem.Name = "AhmetVefikPaşaToolStripMenuItem"
        Me.AhmetVefikPaşaToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AhmetVefikPaşaToolStripMenuItem.Text = "Ahmet Vefik Paşa"
        '
        'AhmetYeseviToolStripMenuItem
        '
        Me.AhmetYeseviToolStripMenuItem.Name = "AhmetYeseviToolStripMenuItem"
        Me.AhmetYeseviToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AhmetYeseviToolStripMenuItem.Text = "Ahmet Yesevi"
        '
        'AkşemseddinToolStripMenuItem
        '
        Me.AkşemseddinToolStripMenuItem.Name = "AkşemseddinToolStripMenuItem"
        Me.AkşemseddinToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AkşemseddinToolStripMenuItem.Text = "Akşemseddin"
        '
        'ÂlemgirŞahToolStripMenuItem
        '
        Me.ÂlemgirŞahToolStripMenuItem.Name = "ÂlemgirŞahToolStripMenuItem"
        Me.ÂlemgirŞahToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ÂlemgirŞahToolStripMenuItem.Text = "Âlemgir Şah"
        '
        'AliKuşçuToolStripMenuItem
        '
        Me.AliKuşçuToolStripMenuItem.Name = "AliKuşçuToolStripMenuItem"
        Me.AliKuşçuToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AliKuşçuToolStripMenuItem.Text = "Ali Kuşçu"
        '
        'AliMacarReisToolStripMenuItem
        '
        Me.AliMacarReisToolStripMenuItem.Name = "AliMacarReisToolStripMenuItem"
        Me.AliMacarReisToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AliMacarReisToolStripMenuItem.Text = "Ali Macar Reis"
        '
        'AliŞirNevaiToolStripMenuItem
        '
        Me.AliŞirNevaiToolStripMenuItem.Name = "AliŞirNevaiToolStripMenuItem"
        Me.AliŞirNevaiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AliŞirNevaiToolStripMenuItem.Text = "Ali Şir Nevai"
        '
        'AlpTeginToolStripMenuItem
        '
        Me.AlpTeginToolStripMenuItem.Name = "AlpTeginToolStripMenuItem"
        Me.AlpTeginToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AlpTeginToolStripMenuItem.Text = "Alp Tegin"
        '
        'AlparslanToolStripMenuItem
        '
        Me.AlparslanToolStripMenuItem.Name = "AlparslanToolStripMenuItem"
        Me.AlparslanToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AlparslanToolStripMenuItem.Text = "Alparslan"
        '
        'AlparslanTürkeşToolStripMenuItem
        '
        Me.AlparslanTürkeşToolStripMenuItem.Name = "AlparslanTürkeşToolStripMenuItem"
        Me.AlparslanTürkeşToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AlparslanTürkeşToolStripMenuItem.Text = "Alparslan Türkeş"
        '
        'ÂşıkVeyselToolStripMenuItem
        '
        Me.ÂşıkVeyselToolStripMenuItem.Name = "ÂşıkVeyselToolStripMenuItem"
        Me.ÂşıkVeyselToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ÂşıkVeyselToolStripMenuItem.Text = "Âşık Veysel"
        '
        'AttiToolStripMenuItem
        '
        Me.AttiToolStripMenuItem.Name = "AttiToolStripMenuItem"
        Me.AttiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AttiToolStripMenuItem.Text = "Attilâ"
        '
        'AydınReisToolStripMenuItem
        '
        Me.AydınReisToolStripMenuItem.Name = "AydınReisToolStripMenuItem"
        Me.AydınReisToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AydınReisToolStripMenuItem.Text = "Aydın Reis"
        '
        'BToolStripMenuItem
        '
        Me.BToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BabürŞahToolStripMenuItem, Me.BâkiToolStripMenuItem, Me.BalamirToolStripMenuItem, Me.BarbarosHayrettinPaşaToolStripMenuItem, Me.BayanKağanToolStripMenuItem, Me.BaybarsToolStripMenuItem, Me.BilgeKağanToolStripMenuItem, Me.BiruniToolStripMenuItem, Me.BuminKağanToolStripMenuItem, Me.BurakReisToolStripMenuItem, Me.BursalıTahirBeyToolStripMenuItem})
        Me.BToolStripMenuItem.Name = "BToolStripMenuItem"
        Me.BToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.BToolStripMenuItem.Text = "B"
        '
        'BabürŞahToolStripMenuItem
        '
        Me.BabürŞahToolStripMenuItem.Name = "BabürŞahToolStripMenuItem"
        Me.BabürŞahToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BabürŞahToolStripMenuItem.Text = "Babür Şah"
        '
        'BâkiToolStripMenuItem
        '
        Me.BâkiToolStripMenuItem.Name = "BâkiToolStripMenuItem"
        Me.BâkiToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BâkiToolStripMenuItem.Text = "Bâki"
        '
        'BalamirToolStripMenuItem
        '
        Me.BalamirToolStripMenuItem.Name = "BalamirToolStripMenuItem"
        Me.BalamirToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BalamirToolStripMenuItem.Text = "Balamir"
        '
        'BarbarosHayrettinPaşaToolStripMenuItem
        '
        Me.BarbarosHayrettinPaşaToolStripMenuItem.Name = "BarbarosHayrettinPaşaToolStripMenuItem"
        Me.BarbarosHayrettinPaşaToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BarbarosHayrettinPaşaToolStripMenuItem.Text = "Barbaros Hayrettin Paşa"
        '
        'BayanKağanToolStripMenuItem
        '
        Me.BayanKağanToolStripMenuItem.Name = "BayanKağanToolStripMenuItem"
        Me.BayanKağanToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BayanKağanToolStripMenuItem.Text = "Bayan Kağan"
        '
        'BaybarsToolStripMenuItem
        '
        Me.BaybarsToolStripMenuItem.Name = "BaybarsToolStripMenuItem"
        Me.BaybarsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BaybarsToolStripMenuItem.Text = "Baybars"
        '
        'BilgeKağanToolStripMenuItem
        '
        Me.BilgeKağanToolStripMenuItem.Name = "BilgeKağanToolStripMenuItem"
        Me.BilgeKağanToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BilgeKağanToolStripMenuItem.Text = "Bilge Kağan"
        '
        'BiruniToolStripMenuItem
        '
        Me.BiruniToolStripMenuItem.Name = "BiruniToolStripMenuItem"
        Me.BiruniToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BiruniToolStripMenuItem.Text = "Biruni"
        '
        'BuminKağanToolStripMenuItem
        '
        Me.BuminKağanToolStripMenuItem.Name = "BuminKağanToolStripMenuItem"
        Me.BuminKağanToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BuminKağanToolStripMenuItem.Text = "Bumin Kağan"
        '
        'BurakReisToolStripMenuItem
        '
        Me.BurakReisToolStripMenuItem.Name = "BurakReisToolStripMenuItem"
        Me.BurakReisToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BurakReisToolStripMenuItem.Text = "Burak Reis"
        '
        'BursalıTahirBeyToolStripMenuItem
        '
        Me.BursalıTahirBeyToolStripMenuItem.Name = "BursalıTahirBeyToolStripMenuItem"
        Me.BursalıTahirBeyToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BursalıTahirBeyToolStripMenuItem.Text = "Bursalı Tahir Bey"
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CelaleddToolStripMenuItem, Me.CemalReşitReyToolStripMenuItem, Me.CemşidToolStripMenuItem, Me.CezayirliGaziHasanPaşaToolStripMenuItem, Me.CezeriToolStripMenuItem, Me.CezzarAhmetPaşaToolStripMenuItem})
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.CToolStripMenuItem.Text = "C"
        '
        'CelaleddToolStripMenuItem
        '
        Me.CelaleddToolStripMenuItem.Name = "CelaleddToolStripMenuItem"
        Me.CelaleddToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CelaleddToolStripMenuItem.Text = "Celâleddin Harezmşah"
        '
        'CemalReşitReyToolStripMenuItem
        '
        Me.CemalReşitReyToolStripMenuItem.Name = "CemalReşitReyToolStripMenuItem"
        Me.CemalReşitReyToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CemalReşitReyToolStripMenuItem.Text = "Cemal Reşit Rey"
        '
        'CemşidToolStripMenuItem
        '
        Me.CemşidToolStripMenuItem.Name = "CemşidToolStripMenuItem"
        Me.CemşidToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CemşidToolStripMenuItem.Text = "Cemşid"
        '
        'CezayirliGaziHasanPaşaToolStripMenuItem
        '
        Me.CezayirliGaziHasanPaşaToolStripMenuItem.Name = "CezayirliGaziHasanPaşaToolStripMenuItem"
        Me.CezayirliGaziHasanPaşaToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CezayirliGaziHasanPaşaToolStripMenuItem.Text = "Cezayirli Gazi Hasan Paşa"
        '
        'CezeriToolStripMenuItem
        '
        Me.CezeriToolStripMenuItem.Name = "CezeriToolStripMenuItem"
        Me.CezeriToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CezeriToolStripMenuItem.Text = "Cezeri"
        '
        'CezzarAhmetPaşaToolStripMenuItem
        '
        Me.CezzarAhmetPaşaToolStripMenuItem.Name = "CezzarAhmetPaşaToolStripMenuItem"
        Me.CezzarAhmetPaşaToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CezzarAhmetPaşaToolStripMenuItem.Text = "Cezzar Ahmet Paşa"
        '
        'ÇToolStripMenuItem
        '
        Me.ÇToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÇakaBeyToolStripMenuItem, Me.ÇelebiMehmedToolStripMenuItem, Me.ÇiçiYabguToolStripMenuItem})
        Me.ÇToolStripMenuItem.Name = "ÇToolStripMenuItem"
        Me.ÇToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ÇToolStripMenuItem.Text = "Ç"
        '
        'ÇakaBeyToolStripMenuItem
        '
        Me.ÇakaBeyToolStripMenuItem.Name = "ÇakaBeyToolStripMenuItem"
        Me.ÇakaBeyToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ÇakaBeyToolStripMenuItem.Text = "Çaka Bey"
        '
        'ÇelebiMehmedToolStripMenuItem
        '
        Me.ÇelebiMehmedToolStripMenuItem.Name = "ÇelebiMehmedToolStripMenuItem"
        Me.ÇelebiMehmedToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ÇelebiMehmedToolStripMenuItem.Text = "Çelebi Mehmed"
        '
        'ÇiçiYabguToolStripMenuItem
        '
        Me.ÇiçiYabguToolStripMenuItem.Name = "ÇiçiYabguToolStripMenuItem"
        Me.ÇiçiYabguToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ÇiçiYabguToolStripMenuItem.Text = "Çiçi Yabgu"
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DadaloğluToolStripMenuItem, Me.DedeKorkutToolStripMenuItem})
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.DToolStripMenuItem.Text = "D"
        '
        'DadaloğluToolStripMenuItem
        '
        Me.DadaloğluToolStripMenuItem.Name = "DadaloğluToolStripMenuItem"
        Me.DadaloğluToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.DadaloğluToolStripMenuItem.Text = "Dadaloğlu"
        '
        'DedeKorkutToolStripMenuItem
        '
        Me.DedeKorkutToolStripMenuItem.Name = "DedeKorkutToolStripMenuItem"
        Me.DedeKorkutToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.DedeKorkutToolStripMenuItem.Text = "Dede Korkut"
        '
        'EToolStripMenuItem
        '
        Me.EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EkberŞahToolStripMenuItem, Me.EmrullahEfendiToolStripMenuItem, Me.ErtuğrulGâziToolStripMenuItem, Me.EvliyaÇelebiToolStripMenuItem})
        Me.EToolStripMenuItem.Name = "EToolStripMenuItem"
        Me.EToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.EToolStripMenuItem.Text = "E"
        '
        'EkberŞahToolStripMenuItem
        '
        Me.EkberŞahToolStripMenuItem.Name = "EkberŞahToolStripMenuItem"
        Me.EkberŞahToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EkberŞahToolStripMenuItem.Text = "Ekber Şah"
        '
        'EmrullahEfendiToolStripMenuItem
        '
        Me.EmrullahEfendiToolStripMenuItem.Name = "EmrullahEfendiToolStripMenuItem"
        Me.EmrullahEfendiToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EmrullahEfendiToolStripMenuItem.Text = "Emrullah Efendi"
        '
        'ErtuğrulGâziToolStripMenuItem
        '
        Me.ErtuğrulGâziToolStripMenuItem.Name = "ErtuğrulGâziToolStripMenuItem"
        Me.ErtuğrulGâziToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ErtuğrulGâziToolStripMenuItem.Text = "Ertuğrul Gâzi"
        '
        'EvliyaÇelebiToolStripMenuItem
        '
        Me.EvliyaÇelebiToolStripMenuItem.Name = "EvliyaÇelebiToolStripMenuItem"
        Me.EvliyaÇelebiToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EvliyaÇelebiToolStripMenuItem.Text = "Evliya Çelebi"
        '
        'FToolStripMenuItem
        '
        Me.FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FârâbîToolStripMenuItem, Me.FatihSultanMehmedToolStripMenuItem, Me.FevziÇakmakToolStripMenuItem, Me.FuadKöprülüToolStripMenuItem, Me.FuzûlîToolStripMenuItem})
        Me.FToolStripMenuItem.Name = "FToolStripMenuItem"
        Me.FToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.FToolStripMenuItem.Text = "F"
        '
        'FârâbîToolStripMenuItem
        '
        Me.FârâbîToolStripMenuItem.Name = "FârâbîToolStripMenuItem"
        Me.FârâbîToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FârâbîToolStripMenuItem.Text = "Fârâbî"
        '
        'FatihSultanMehmedToolStripMenuItem
        '
        Me.FatihSultanMehmedToolStripMenuItem.Name = "FatihSultanMehmedToolStripMenuItem"
        Me.FatihSultanMehmedToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FatihSultanMehmedToolStripMenuItem.Text = "Fatih Sultan Mehmed"
        '
        'FevziÇakmakToolStripMenuItem
        '
        Me.FevziÇakmakToolStripMenuItem.Name = "FevziÇakmakToolStripMenuItem"
        Me.FevziÇakmakToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FevziÇakmakToolStripMenuItem.Text = "Fevzi Çakmak"
        '
        'FuadKöprülüToolStripMenuItem
        '
        Me.FuadKöprülüToolStripMenuItem.Name = "FuadKöprülüToolStripMenuItem"
        Me.FuadKöprülüToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FuadKöprülüToolStripMenuItem.Text = "Fuad Köprülü"
        '
        'FuzûlîToolStripMenuItem
        '
        Me.FuzûlîToolStripMenuItem.Name = "FuzûlîToolStripMenuItem"
        Me.FuzûlîToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FuzûlîToolStripMenuItem.Text = "Fuzûlî"
        '
        'GToolStripMenuItem
        '
        Me.GToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GaziOsmanPaşaToolStripMenuItem, Me.GazneliMahmurToolStripMenuItem, Me.GedikAhmetPaşaToolStripMenuItem})
        Me.GToolStripMenuItem.Name = "GToolStripMenuItem"
        Me.GToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.GToolStripMenuItem.Text = "G"
        '
        'GaziOsmanPaşaToolStripMenuItem
        '
        Me.GaziOsmanPaşaToolStripMenuItem.Name = "GaziOsmanPaşaToolStripMenuItem"
        Me.GaziOsmanPaşaToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.GaziOsmanPaşaToolStripMenuItem.Text = "Gâzi Osman Paşa"
        '
        'GazneliMahmurToolStripMenuItem
        '
        Me.GazneliMahmurToolStripMenuItem.Name = "GazneliMahmurToolStripMenuItem"
        Me.GazneliMahmurToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.GazneliMahmurToolStripMenuItem.Text = "Gazneli Mahmut"
        '
        'GedikAhmetPaşaToolStripMenuItem
        '
        Me.GedikAhmetPaşaToolStripMenuItem.Name = "GedikAhmetPaşaToolStripMenuItem"
        Me.GedikAhmetPaşaToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.GedikAhmetPaşaToolStripMenuItem.Text = "Gedik Ahmet Paşa"
        '
        'HToolStripMenuItem
        '
        Me.HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HacıArifBeyToolStripMenuItem, Me.HacıBayramVeliToolStripMenuItem, Me.HacıBektaşVeliToolStripMenuItem, Me.HakimSüleymanAtaToolStripMenuItem, Me.HalideEdipAdıvarToolStripMenuItem, Me.HamdullahSuphiTanrıöverToolStripMenuItem, Me.HammâmîİsmailDedeEfendiToolStripMenuItem, Me.HezarfenAhmedÇelebiToolStripMenuItem, Me.HüseyinBaykaraToolStripMenuItem, Me.HüseyinNihalAtsızToolStripMenuItem})
        Me.HToolStripMenuItem.Name = "HToolStripMenuItem"
        Me.HToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.HToolStripMenuItem.Text = "H"
        '
        'HacıArifBeyToolStripMenuItem
        '
        Me.HacıArifBeyToolStripMenuItem.Name = "HacıArifBeyToolStripMenuItem"
        Me.HacıArifBeyToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HacıArifBeyToolStripMenuItem.Text = "Hacı Ârif Bey"
        '
        'HacıBayramVeliToolStripMenuItem
        '
        Me.HacıBayramVeliToolStripMenuItem.Name = "HacıBayramVeliToolStripMenuItem"
        Me.HacıBayramVeliToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HacıBayramVeliToolStripMenuItem.Text = "Hacı Bayram Veli"
        '
        'HacıBektaşVeliToolStripMenuItem
        '
        Me.HacıBektaşVeliToolStripMenuItem.Name = "HacıBektaşVeliToolStripMenuItem"
        Me.HacıBektaşVeliToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HacıBektaşVeliToolStripMenuItem.Text = "Hacı Bektaş Veli"
        '
        'HakimSüleymanAtaToolStripMenuItem
        '
        Me.HakimSüleymanAtaToolStripMenuItem.Name = "HakimSüleymanAtaToolStripMenuItem"
        Me.HakimSüleymanAtaToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HakimSüleymanAtaToolStripMenuItem.Text = "Hakim Süleyman Ata"
        '
        'HalideEdipAdıvarToolStripMenuItem
        '
        Me.HalideEdipAdıvarToolStripMenuItem.Name = "HalideEdipAdıvarToolStripMenuItem"
        Me.HalideEdipAdıvarToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HalideEdipAdıvarToolStripMenuItem.Text = "Hâlide Edip Adıvar"
        '
        'HamdullahSuphiTanrıöverToolStripMenuItem
        '
        Me.HamdullahSuphiTanrıöverToolStripMenuItem.Name = "HamdullahSuphiTanrıöverToolStripMenuItem"
        Me.HamdullahSuphiTanrıöverToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HamdullahSuphiTanrıöverToolStripMenuItem.Text = "Hamdullah Suphi Tanrıöver"
        '
        'HammâmîİsmailDedeEfendiToolStripMenuItem
        '
        Me.HammâmîİsmailDedeEfendiToolStripMenuItem.Name = "HammâmîİsmailDedeEfendiToolStripMenuItem"
        Me.HammâmîİsmailDedeEfendiToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HammâmîİsmailDedeEfendiToolStripMenuItem.Text = "Hammâmîzade İsmail Dede Efendi"
        '
        'HezarfenAhmedÇelebiToolStripMenuItem
        '
        Me.HezarfenAhmedÇelebiToolStripMenuItem.Name = "HezarfenAhmedÇelebiToolStripMenuItem"
        Me.HezarfenAhmedÇelebiToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HezarfenAhmedÇelebiToolStripMenuItem.Text = "Hezarfen Ahmed Çelebi"
        '
        'HüseyinBaykaraToolStripMenuItem
        '
        Me.HüseyinBaykaraToolStripMenuItem.Name = "HüseyinBaykaraToolStripMenuItem"
        Me.HüseyinBaykaraToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HüseyinBaykaraToolStripMenuItem.Text = "Hüseyin Baykara"
        '
        'HüseyinNihalAtsızToolStripMenuItem
        '
        Me.HüseyinNihalAtsızToolStripMenuItem.Name = "HüseyinNihalAtsızToolStripMenuItem"
        Me.HüseyinNihalAtsızToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HüseyinNihalAtsızToolStripMenuItem.Text = "Hüseyin Nihal Atsız"
        '
        'harf1ToolStripMenuItem
        '
        Me.harf1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItriToolStripMenuItem})
        Me.harf1ToolStripMenuItem.Name = "harf1ToolStripMenuItem"
        Me.harf1ToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.harf1ToolStripMenuItem.Text = "I"
        '
        'ItriToolStripMenuItem
        '
        Me.ItriToolStripMenuItem.Name = "ItriToolStripMenuItem"
        Me.ItriToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ItriToolStripMenuItem.Text = "Itri"
        '
        'harf2ToolStripMenuItem
        '
        Me.harf2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.İbniKemalToolStripMenuItem, Me.İbniSinaToolStripMenuItem, Me.İbrahimÇallıToolStripMenuItem, Me.İbrahimMüteferrikaToolStripMenuItem, Me.İlterişKutlugKağanToolStripMenuItem, Me.İnciliÇavuşToolStripMenuItem, Me.İsmailGaspiralıToolStripMenuItem, Me.İsmetİnönüToolStripMenuItem, Me.İstemiKağanToolStripMenuItem})
        Me.harf2ToolStripMenuItem.Name = "harf2ToolStripMenuItem"
        Me.harf2ToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.harf2ToolStripMenuItem.Text = "İ"
        '
        'İbniKemalToolStripMenuItem
        '
        Me.İbniKemalToolStripMenuItem.Name = "İbniKemalToolStripMenuItem"
        Me.İbniKemalToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İbniKemalToolStripMenuItem.Text = "İbni Kemal"
        '
        'İbniSinaToolStripMenuItem
        '
        Me.İbniSinaToolStripMenuItem.Name = "İbniSinaToolStripMenuItem"
        Me.İbniSinaToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İbniSinaToolStripMenuItem.Text = "İbn-î Sinâ"
        '
        'İbrahimÇallıToolStripMenuItem
        '
        Me.İbrahimÇallıToolStripMenuItem.Name = "İbrahimÇallıToolStripMenuItem"
        Me.İbrahimÇallıToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İbrahimÇallıToolStripMenuItem.Text = "İbrahim Çallı"
        '
        'İbrahimMüteferrikaToolStripMenuItem
        '
        Me.İbrahimMüteferrikaToolStripMenuItem.Name = "İbrahimMüteferrikaToolStripMenuItem"
        Me.İbrahimMüteferrikaToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İbrahimMüteferrikaToolStripMenuItem.Text = "İbrahim Müteferrika"
        '
        'İlterişKutlugKağanToolStripMenuItem
        '
        Me.İlterişKutlugKağanToolStripMenuItem.Name = "İlterişKutlugKağanToolStripMenuItem"
        Me.İlterişKutlugKağanToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İlterişKutlugKağanToolStripMenuItem.Text = "İlteriş Kutlug Kağan"
        '
        'İnciliÇavuşToolStripMenuItem
        '
        Me.İnciliÇavuşToolStripMenuItem.Name = "İnciliÇavuşToolStripMenuItem"
        Me.İnciliÇavuşToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İnciliÇavuşToolStripMenuItem.Text = "İncili Çavuş"
        '
        'İsmailGaspiralıToolStripMenuItem
        '
        Me.İsmailGaspiralıToolStripMenuItem.Name = "İsmailGaspiralıToolStripMenuItem"
        Me.İsmailGaspiralıToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İsmailGaspiralıToolStripMenuItem.Text = "İsmail Gaspiralı"
        '
        'İsmetİnönüToolStripMenuItem
        '
        Me.İsmetİnönüToolStripMenuItem.Name = "İsmetİnönüToolStripMenuItem"
        Me.İsmetİnönüToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İsmetİnönüToolStripMenuItem.Text = "İsmet İnönü"
        '
        'İstemiKağanToolStripMenuItem
        '
        Me.İstemiKağanToolStripMenuItem.Name = "İstemiKağanToolStripMenuItem"
        Me.İstemiKağanToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.İstemiKağanToolStripMenuItem.Text = "İstemi Kağan"
        '
        'JToolStripMenuItem
        '
        Me.JToolStripMenuItem.Name = "JToolStripMenuItem"
        Me.JToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.JToolStripMenuItem.Text = "J"
        '
        'KToolStripMenuItem
        '
        Me.KToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KadızadeiRumiToolStripMenuItem, Me.KanûnîSultanSüleymanToolStripMenuItem, Me.KapağanKağanToolStripMenuItem, Me.KaracaoğlanToolStripMenuItem, Me.KaramanoğluMehmetBeyToolStripMenuItem, Me.KaramürselBeyToolStripMenuItem, Me.KaşgarlıMahmutToolStripMenuItem, Me.KatipÇelebiToolStripMenuItem, Me.KazımKarabekirToolStripMenuItem, Me.KemalReisToolStripMenuItem, Me.KılıçUluçAliPaşaToolStripMenuItem, Me.KılıçarslanToolStripMenuItem, Me.KocaYusufToolStripMenuItem, Me.KöroğluToolStripMenuItem, Me.KültiginToolStripMenuItem, Me.KürşadToolStripMenuItem})
        Me.KToolStripMenuItem.Name = "KToolStripMenuItem"
        Me.KToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.KToolStripMenuItem.Text = "K"
        '
        'KadızadeiRumiToolStripMenuItem
        '
        Me.KadızadeiRumiToolStripMenuItem.Name = "KadızadeiRumiToolStripMenuItem"
        Me.KadızadeiRumiToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KadızadeiRumiToolStripMenuItem.Text = "Kadızadei Rumi"
        '
        'KanûnîSultanSüleymanToolStripMenuItem
        '
        Me.KanûnîSultanSüleymanToolStripMenuItem.Name = "KanûnîSultanSüleymanToolStripMenuItem"
        Me.KanûnîSultanSüleymanToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KanûnîSultanSüleymanToolStripMenuItem.Text = "Kanûnî Sultan Süleyman"
        '
        'KapağanKağanToolStripMenuItem
        '
        Me.KapağanKağanToolStripMenuItem.Name = "KapağanKağanToolStripMenuItem"
        Me.KapağanKağanToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KapağanKağanToolStripMenuItem.Text = "Kapağan Kağan"
        '
        'KaracaoğlanToolStripMenuItem
        '
        Me.KaracaoğlanToolStripMenuItem.Name = "KaracaoğlanToolStripMenuItem"
        Me.KaracaoğlanToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KaracaoğlanToolStripMenuItem.Text = "Karacaoğlan"
        '
        'KaramanoğluMehmetBeyToolStripMenuItem
        '
        Me.KaramanoğluMehmetBeyToolStripMenuItem.Name = "KaramanoğluMehmetBeyToolStripMenuItem"
        Me.KaramanoğluMehmetBeyToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KaramanoğluMehmetBeyToolStripMenuItem.Text = "Karamanoğlu Mehmet Bey"
        '
        'KaramürselBeyToolStripMenuItem
        '
        Me.KaramürselBeyToolStripMenuItem.Name = "KaramürselBeyToolStripMenuItem"
        Me.KaramürselBeyToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KaramürselBeyToolStripMenuItem.Text = "Karamürsel Bey"
        '
        'KaşgarlıMahmutToolStripMenuItem
        '
        Me.KaşgarlıMahmutToolStripMenuItem.Name = "KaşgarlıMahmutToolStripMenuItem"
        Me.KaşgarlıMahmutToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KaşgarlıMahmutToolStripMenuItem.Text = "Kaşgarlı Mahmut"
        '
        'KatipÇelebiToolStripMenuItem
        '
        Me.KatipÇelebiToolStripMenuItem.Name = "KatipÇelebiToolStripMenuItem"
        Me.KatipÇelebiToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KatipÇelebiToolStripMenuItem.Text = "Kâtip Çelebi"
        '
        'KazımKarabekirToolStripMenuItem
        '
        Me.KazımKarabekirToolStripMenuItem.Name = "KazımKarabekirToolStripMenuItem"
        Me.KazımKarabekirToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KazımKarabekirToolStripMenuItem.Text = "Kazım Karabekir"
        '
        'KemalReisToolStripMenuItem
        '
        Me.KemalReisToolStripMenuItem.Name = "KemalReisToolStripMenuItem"
        Me.KemalReisToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KemalReisToolStripMenuItem.Text = "Kemal Reis"
        '
        'KılıçUluçAliPaşaToolStripMenuItem
        '
        Me.KılıçUluçAliPaşaToolStripMenuItem.Name = "KılıçUluçAliPaşaToolStripMenuItem"
        Me.KılıçUluçAliPaşaToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KılıçUluçAliPaşaToolStripMenuItem.Text = "Kılıç (Uluç) Ali Paşa"
        '
        'KılıçarslanToolStripMenuItem
        '
        Me.KılıçarslanToolStripMenuItem.Name = "KılıçarslanToolStripMenuItem"
        Me.KılıçarslanToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KılıçarslanToolStripMenuItem.Text = "Kılıçarslan"
        '
        'KocaYusufToolStripMenuItem
        '
        Me.KocaYusufToolStripMenuItem.Name = "KocaYusufToolStripMenuItem"
        Me.KocaYusufToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KocaYusufToolStripMenuItem.Text = "Koca Yusuf"
        '
        'KöroğluToolStripMenuItem
        '
        Me.KöroğluToolStripMenuItem.Name = "KöroğluToolStripMenuItem"
        Me.KöroğluToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.KöroğluToolStripMenuItem.Text = "Köroğlu"
        '
        'KültiginToolStripMenuItem
        '
        Me.KültiginToolStripMenuItem.Name = "KültiginToolStripMenuItem"
    End Sub
End Class
