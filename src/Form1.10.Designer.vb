Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents KaragözİleHacivatOyunuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NasreddinHocaFıkralarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CiritOyunuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KımızToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GökMedreseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İshakpaşaSarayıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrhunKitaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelimiyeCamiiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanahmetCamiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TacMahalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopkapıSarayıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeÇiniSanatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeHalıSanatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeHatSanatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeMinyatürSantıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeTezhipSanatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkMüziğiTarihiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkMüziğiÇalgılarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BağlamaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KânunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KemanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KemençeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KopuzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KudümToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MehterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LâvtaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TanburToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkMutfakKültürüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkKahvesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KebapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaklavaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LokumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İslamiyetÖncesiTürkEdebiyatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
