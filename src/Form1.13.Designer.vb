Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ÂliminAtınınAyağındanSıçrayanÇamurBizimİçinŞereftirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ŞeyhHamdullahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanlıSeferlerininLojistikDesteğiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanİkinciAbdülhamidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TatungFuZaferiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MohaçMeydanSavaşıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KararVerebilmeYeteneğiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirTürkDünyayaBedeldirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FatihveKazıklıVoyvodaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeBilimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeBilimToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BüyükTürkBilimadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NizamiyeMedreseleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnikiHayvanlıTürkTakvimiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NasîrüddinTûsîToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KılıçKalkanOyunuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AliKuşçuToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiruniToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CemşîdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezeriToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FârâbîToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HezarfenAhmedÇelebiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İbniSinaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KadızadeiRumiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NasîrüddinTûsîToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OktaySinanoğluToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RâzîToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UluğBeyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanlıBaşkentleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BursaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EdirneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İstanbulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkPiramitleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerVeKayıpKıtaMuEfsanesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
