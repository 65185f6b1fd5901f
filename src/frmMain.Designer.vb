Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents menuStrip1 As System.Windows.Forms.MenuStrip
    Private WithEvents mnuFile As ToolStripMenuItem
    Private WithEvents mnuFile_Save As ToolStripMenuItem
    Private WithEvents mnuFile_SaveAs As ToolStripMenuItem
    Private WithEvents mnuFile_Export As ToolStripMenuItem
    Private WithEvents menuItem6 As ToolStripSeparator
    Private WithEvents mnuFile_PageSetup As ToolStripMenuItem
    Private WithEvents mnuFile_PrintPreview As ToolStripMenuItem
    Private WithEvents mnuFile_Print As ToolStripMenuItem
    Private WithEvents menuItem10 As ToolStripSeparator
    Private WithEvents mnuEdit As ToolStripMenuItem
    Private WithEvents mnuEdit_Undo As ToolStripMenuItem
    Private WithEvents mnuEdit_Redo As ToolStripMenuItem
    Private WithEvents menuItem4 As ToolStripSeparator
    Private WithEvents mnuEdit_Cut As ToolStripMenuItem
    Private WithEvents mnuEdit_Copy As ToolStripMenuItem
    Private WithEvents mnuEdit_Paste As ToolStripMenuItem
    Private WithEvents menuItem9 As ToolStripSeparator
    Private WithEvents mnuEdit_Delete As ToolStripMenuItem
    Private WithEvents mnuEdit_SelectAll As ToolStripMenuItem
    Private WithEvents menuItem13 As ToolStripSeparator
    Private WithEvents mnuEdit_Find As ToolStripMenuItem
    Private WithEvents mnuEdit_Replace As ToolStripMenuItem
    Private WithEvents menuItem16 As ToolStripSeparator
    Private WithEvents mnuEdit_Hyperlink As ToolStripMenuItem
    Private WithEvents mnuEdit_Target As ToolStripMenuItem
    Private WithEvents mnuView As ToolStripMenuItem
    Private WithEvents mnuView_Normal As ToolStripMenuItem
    Private WithEvents mnuView_PageLayout As ToolStripMenuItem
    Private WithEvents menuItem8 As ToolStripSeparator
    Private WithEvents mnuView_HeadersAndFooters As ToolStripMenuItem
    Private WithEvents menuItem12 As ToolStripSeparator
    Private WithEvents mnuView_Toolbar As ToolStripMenuItem
End Class
