Partial Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    Friend WithEvents Menu_ZColumn As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_ZCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_ZPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_ZRazdelit As System.Windows.Forms.ToolStripMenuItem
End Class
