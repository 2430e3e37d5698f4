Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ŞemseddinFenarîToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞemseddinSamiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞeyhEdebaliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞeyhGalipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞinasiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TanburiCemilBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TevfikFikretToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TuğrulBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurgutReisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UlubatlıHasanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UluğBeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VeledÇelebiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VezirTonyukukToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahyaKemalBayatlıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YaşarDoğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YavuzSultanSelimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YollugTiginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YunusEmreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YusufAkçuraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YusufHasHacibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZiyaGökalpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BüyükTürkEserleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkMüziğiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkMutfağıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkEdebiyatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkDestanlarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DedeKorkutHikayeleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkEviToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkHamamıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EskiTürkGelenekleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EskiTürklerdeTanrıİnancıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeBayrakToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeAskerlikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeDenizcilikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerdeOkçulukToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NevruzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GüreşSporuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
