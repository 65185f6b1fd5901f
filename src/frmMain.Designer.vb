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
    Private components As System.ComponentModel.IContainer
    Private WithEvents richTextBox1 As RichTextBox
    Private WithEvents printDocument1 As Printing.PrintDocument

    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        mnuFile_Save = New ToolStripMenuItem("&Save")
        mnuFile_SaveAs = New ToolStripMenuItem("Save &As...")
        mnuFile_Export = New ToolStripMenuItem("&Export...")
        mnuFile_PageSetup = New ToolStripMenuItem("Page Set&up...")
        mnuFile_PrintPreview = New ToolStripMenuItem("Print Pre&view")
        mnuFile_Print = New ToolStripMenuItem("&Print...")
        mnuEdit_Undo = New ToolStripMenuItem("&Undo")
        mnuEdit_Redo = New ToolStripMenuItem("&Redo")
        mnuEdit_Cut = New ToolStripMenuItem("Cu&t")
        mnuEdit_Copy = New ToolStripMenuItem("&Copy")
        mnuEdit_Paste = New ToolStripMenuItem("&Paste")
        mnuEdit_Delete = New ToolStripMenuItem("&Delete")
        mnuEdit_SelectAll = New ToolStripMenuItem("Select &All")
        mnuEdit_Find = New ToolStripMenuItem("&Find...")
        mnuEdit_Replace = New ToolStripMenuItem("R&eplace...")
        mnuFile = New ToolStripMenuItem("&File", Nothing, mnuFile_Save, mnuFile_SaveAs, mnuFile_Export, New ToolStripSeparator, mnuFile_PageSetup, mnuFile_PrintPreview, mnuFile_Print)
        mnuEdit = New ToolStripMenuItem("&Edit", Nothing, mnuEdit_Undo, mnuEdit_Redo, New ToolStripSeparator, mnuEdit_Cut, mnuEdit_Copy, mnuEdit_Paste, New ToolStripSeparator, mnuEdit_Delete, mnuEdit_SelectAll, New ToolStripSeparator, mnuEdit_Find, mnuEdit_Replace)
        menuStrip1 = New MenuStrip
        menuStrip1.Items.AddRange({mnuFile, mnuEdit})
        ContextMenu_Text_Cut = New ToolStripMenuItem("Cu&t")
        ContextMenu_Text_Copy = New ToolStripMenuItem("&Copy")
        ContextMenu_Text_Paste = New ToolStripMenuItem("&Paste")
        ContextMenu_Text = New ContextMenuStrip(components)
        ContextMenu_Text.Items.AddRange({ContextMenu_Text_Cut, ContextMenu_Text_Copy, ContextMenu_Text_Paste})
        richTextBox1 = New RichTextBox With {.Dock = DockStyle.Fill, .ContextMenuStrip = ContextMenu_Text}
        printDocument1 = New Printing.PrintDocument
        Controls.AddRange({richTextBox1, menuStrip1})
        ClientSize = New Size(800, 600)
        Text = "GalteNex"
    End Sub
End Class
