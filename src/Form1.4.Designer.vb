Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents HarezmşahlarİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AltınorduDevletiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BüyükTimurİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BabürİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanlıİmparatorluğuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanlıTarihiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanlıPadişahlarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanGâziToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrhanGâziToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIMuradHüdavendigarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIBayezidYıldırımToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIMehmedÇelebiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIMuradToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIMehmedFatihToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIBayezidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanISelimYavuzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanISüleymanKanuniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIISelimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIIMuradToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIIMehmedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIAhmedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIMustafaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIOsmanGençToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIVMuradToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanİbrahimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIVMehmedAvcıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIISüleymanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIAhmedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIMustafaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIIAhmedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIMahmudToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIIOsmanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIIMustafaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIAbdülhamidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIIISelimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
