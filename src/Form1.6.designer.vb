Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents AlpTeginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlparslanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlparslanTürkeşToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÂşıkVeyselToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BabürŞahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BâkiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalamirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarbarosHayrettinPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BayanKağanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaybarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BilgeKağanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiruniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuminKağanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BursalıTahirBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CelaleddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CemalReşitReyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CemşidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezeriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezzarAhmetPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇakaBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇelebiMehmedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇiçiYabguToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DadaloğluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DedeKorkutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EkberŞahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmrullahEfendiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErtuğrulGâziToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EvliyaÇelebiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FârâbîToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FatihSultanMehmedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FevziÇakmakToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuadKöprülüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuzûlîToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaziOsmanPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GazneliMahmurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
