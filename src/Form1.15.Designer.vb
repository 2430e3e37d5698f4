Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MuratReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OruçReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PîrîReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PiyalePaşaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalihReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeydiAliReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurgutReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UmurBeyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanlıİmparatorluğununHükümSürdüğüÜlkelerVeSüreleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABDyiDizeGetirenİlkBüyükKuvvetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AçedeHutbelerOsmanlıHalifeleriAdınaOkunuyorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtlasOkyanusundaBirTürkÜlkesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarbarosFransadaNamazKılarkenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezayirdeTürkSevgisiHerYerdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezayirinOsmanlıyaKatılımTalepEttiğiMektupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DenizlerinHeybetliPaşasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DünyanınEnBüyükDonanmasıDonanmayıHümâyûnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EgeAdalarındaTürkEgemenliğiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GöğsündeAyYıldızlıOsmanlıNişanıTaşıyanÜnlüİngilizAmiralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HintSeferleriVePortekizinÇöküşüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İngiltereninSOSÇağrısınaDonanmayıHümâyûnlaCevapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İrlandalılarınOsmanlılaraTeşekkürüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İspanyolFutbolTakımıDeportivoVeBarbarosHayreddinPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İspanyolTopcubaşıyıTopaKoydurupDenizeAttırdıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İzlandaVeAtlantikteTürkKorsanlarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaheydeYavuzPortresiBarbarosBüstüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkKorsanlarınınİngilteredekiFaaliyetleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkDenizcilerininKullandıklarıGemiÇeşitleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
