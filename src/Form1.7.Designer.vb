Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents GedikAhmetPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HacıArifBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HacıBayramVeliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HacıBektaşVeliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HakimSüleymanAtaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalideEdipAdıvarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HamdullahSuphiTanrıöverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HammâmîİsmailDedeEfendiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HezarfenAhmedÇelebiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HüseyinBaykaraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HüseyinNihalAtsızToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İbniKemalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İbniSinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İbrahimÇallıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İbrahimMüteferrikaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İlterişKutlugKağanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İnciliÇavuşToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İsmailGaspiralıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İsmetİnönüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İstemiKağanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KadızadeiRumiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KanûnîSultanSüleymanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KapağanKağanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaracaoğlanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaramanoğluMehmetBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaşgarlıMahmutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KatipÇelebiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KazımKarabekirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KılıçarslanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KocaYusufToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KöroğluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KültiginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KürşadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LevnîToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
