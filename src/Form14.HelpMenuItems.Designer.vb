Partial Class Form14
    Inherits System.Windows.Forms.Form

    Friend WithEvents GeneralInstructions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowOnStartUp As System.Windows.Forms.ToolStripMenuItem
End Class
