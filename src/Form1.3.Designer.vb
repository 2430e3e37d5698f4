Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TürklerHakkındaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents TürkAdıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkKelimesininManasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkSoyuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerinAnayurduToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TarihteKurulmuş16TürkDevletiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MustafaKemalATATÜRKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖzelİncelemelerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerEkstraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HakkındaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasaüstüResimleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BüyükHunİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatıHunİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvrupaHunİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AkHunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GöktürkİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UygurDevletiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvarİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HazarİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KarahanlılarDevletiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaznelilerDevletiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BüyükSelçukluİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
