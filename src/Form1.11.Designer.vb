Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents İslamiyetSonrasıTürkEdebiyatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModernTürkEdebiyatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlpErTungaDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AltayYaratılışDestanlarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BozkurtDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErgenekonDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GöçDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KarcaBeyDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KöroğluDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManasDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeteDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OğuzKağanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SatukBuğraHanDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞuDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TüreyişDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YaratılışDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GirişToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirseHanOğluBoğaçHanDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalurKaznınToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KamPüreninToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KazanBEyOğluUruzBeyinEsirOlduğuDestanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuhaKocaOğluDeliDumrulDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KanglıKocaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KazılıkKocaOğluYigenekDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BasatınTepegözüÖldürdüğüDestanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BegilOğluEmreninDestanıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UşunKocaOğluSeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalurKazanEsirOlupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DışOğuzunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünKronolojikHayatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünİlkeleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünGençliğeHitabesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtatürkünTürklükÜzerineSözleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
