Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents VideoSyncroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LitchiLOGLadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FLYxxxLOGLadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P4FLYxxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
