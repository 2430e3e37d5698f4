Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents AtatürkünBüyükNutkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Atatürkün10YılNutkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünBursaNutkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünBalıkesirHutbesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkVeBozkurtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkVeTürkDünyasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇaresizsenÇareSensinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünBüyüklükTanımıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünTürkTanımıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkDünyasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkTarihininÖnemliOlaylarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkTarihTeziToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkçülüğünEsaslarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkDevletlerininKuruluşVeYıkılışTarihlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkTarihindeGöçHareketleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KurtuluşSavaşıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrhunYazısıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrhunKitâbelerindeYazılanlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkKültürüVeTarihindeAtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkKültürüVeTarihindeBozkurtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TarihiAdımlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkTarihiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KutadguBiligdeTöreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManasDestanınınİncelenmesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PembeİnciliKaftanÖmerSeyfetttinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KavimlerGöçüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TalasSavaşıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MalazgirtMeydanSavaşıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İstanbulunFethiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇanakkaleSavaşıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BilgeKağanKitâbesindeYazılanlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KültiginKitâbesindeYazılanlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VezirTonyukukKitâbesindeYazılanlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
