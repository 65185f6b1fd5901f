Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents ToolStripSwitchHF As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripGotoNormalHF As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripGotoFirstHF As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenu_TextFrames As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenu_TextFrames_Cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_TextFrames_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_TextFrames_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_TextFrames_FormatTextFrame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Images As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenu_Images_Cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Images_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Images_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenu_Images_FormatImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Text As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenu_Text_Cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Text_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Text_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Text_Character As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Text_Paragraph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Text_BulletsAndNumbering As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenu_Text_InsertTable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Text_TableProperties As System.Windows.Forms.ToolStripMenuItem
End Class
