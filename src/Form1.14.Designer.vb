Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents SatrançOynayanTürkOtomatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AliMacarReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AydınReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BurakReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezayirliGaziHasanPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaramürselBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KemalReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KılıçUluçAliPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MezamortaHüseyinPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MuratReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OruçReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PiyalePaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalihReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeydiAliReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UmurBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KınalıHasanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KampusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerVeEtrüsklerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkDenizcilikTarihiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnadoluBeyliklerindeDenizcilikVeİlkTürkDonanmasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanlıDenizciliğininKuruluşVeGelişimiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YüzyılTürkDenizciliğiVeBirDenizİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkKorsanGemilerininAkdenizVeAtlantiktekiFaaliyetleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BüyükTürkDenizcileriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkDenizcilikTarihindenYaşanmışOlaylarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AliMacarReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AydınReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BurakReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezayirliGaziHasanPaşaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇakaBeyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaramürselBeyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KemalReisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KılıçUluçAliPaşaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MezamortaHüseyinPaşaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
