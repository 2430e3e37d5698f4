Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MahdumKuluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MehmedEsadYesâriEfendiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MehmedÂkifErsoyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MehToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MelikşahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MevlanâCeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MimarKemalettinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MimarSinanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MirzaFethAliAhundzadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MuhsinErtuğrulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MustafaKemalAtatürkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MünirNurettinSelçukToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaimaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NamıkKemalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NasreddinHocaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NecipAsımBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NecipFazılKısakürekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NedimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NefiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NizamülmülkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OğuzHanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OktaySinanoğluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanGâziToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanHamdiBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖmerSeyfettinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PiriReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RâzîToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SabihaGökçenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SatukBuğraHanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelçukBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SokolluMehmetPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanSencerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SüleymanÇelebiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SüleymanPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞahCihanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞekerAhmetPaşaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
