Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents BackupDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForceUpgrdadeOnStartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReomoteSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportContactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteNote As System.Windows.Forms.Button
    Friend WithEvents romspanel As System.Windows.Forms.Panel
    Friend WithEvents editnotebutt As System.Windows.Forms.Button
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents OpenPicDIR As System.Windows.Forms.Button
    Friend WithEvents MarkCompleteButton As System.Windows.Forms.Button
    Friend WithEvents MarkProgressButt As System.Windows.Forms.Button
    Friend WithEvents MarkAwaitingButt As System.Windows.Forms.Button
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents RR51 As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TotalCost As System.Windows.Forms.Label
    Friend WithEvents numberloggedrepair As System.Windows.Forms.Label
    Friend WithEvents RR50 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RomToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B2Drop As System.Windows.Forms.ComboBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents h37 As System.Windows.Forms.TextBox
    Friend WithEvents WebsiteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstructionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReleaseLogToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HideRepairStatus As Panel
End Class
