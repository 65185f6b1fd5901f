''' <summary>
''' A rich-text editor window in which every menu acts on the single text box richTextBox1. The
''' constructor wires the edit and context menu items straight to the text box's own methods. The
''' file, print, find and replace handlers work on the same text box. The field fileName stays
''' Nothing until a rich-text Save As succeeds, so Save falls back to the dialog. Each print run
''' resets printPosition in BeginPrint, and each PrintPage advances it, so every page continues
''' where the last one stopped.
''' </summary>
Public Class frmMain
    Private fileName As String
    ''' <summary>
    ''' Character offset in the text where the next printed page starts.
    ''' </summary>
    Private printPosition As Integer

    Shared Sub Main()
        Application.Run(New frmMain)
    End Sub

    Public Sub New()
        InitializeComponent()
        AddHandler mnuEdit_Undo.Click, AddressOf richTextBox1.Undo
        AddHandler mnuEdit_Redo.Click, AddressOf richTextBox1.Redo
        AddHandler mnuEdit_Cut.Click, AddressOf richTextBox1.Cut
        AddHandler mnuEdit_Copy.Click, AddressOf richTextBox1.Copy
        AddHandler mnuEdit_Paste.Click, AddressOf richTextBox1.Paste
        AddHandler mnuEdit_SelectAll.Click, AddressOf richTextBox1.SelectAll
        ' Deleting means replacing the selection with an empty string, so with nothing selected
        ' the text is unchanged.
        AddHandler mnuEdit_Delete.Click, Sub() richTextBox1.SelectedText = ""
        AddHandler ContextMenu_Text_Cut.Click, AddressOf richTextBox1.Cut
        AddHandler ContextMenu_Text_Copy.Click, AddressOf richTextBox1.Copy
        AddHandler ContextMenu_Text_Paste.Click, AddressOf richTextBox1.Paste
    End Sub

    Private Sub mnuFile_Save_Click() Handles mnuFile_Save.Click
        ' A Nothing fileName also equals "" in VB, so the first Save opens the Save As dialog.
        If fileName = "" Then mnuFile_SaveAs.PerformClick() Else richTextBox1.SaveFile(fileName)
    End Sub

    Private Sub mnuFile_SaveAs_Click(sender As Object, e As EventArgs) Handles mnuFile_SaveAs.Click, mnuFile_Export.Click
        ' Export shares this handler, and the sender picks the filter, the stream type and whether
        ' fileName changes.
        Dim export = sender Is mnuFile_Export
        Using dialog As New SaveFileDialog With {.Filter = If(export, "Text|*.txt", "Rich Text|*.rtf")}
            If dialog.ShowDialog() <> DialogResult.OK Then Return
            richTextBox1.SaveFile(dialog.FileName, If(export, RichTextBoxStreamType.PlainText, RichTextBoxStreamType.RichText))
            ' Only a rich-text save becomes the target of later Save clicks, and an export leaves
            ' it alone.
            If Not export Then fileName = dialog.FileName
        End Using
    End Sub

    Private Sub mnuFile_Print_Click(sender As Object, e As EventArgs) Handles mnuFile_PageSetup.Click, mnuFile_PrintPreview.Click, mnuFile_Print.Click
        ' Mono's print dialogs keep their controller on the document.
        printDocument1.PrintController = New Printing.StandardPrintController
        ' Any sender other than Page Setup or Print gets the preview dialog, and declaring it as
        ' Object lets one late-bound call set Document and show each kind.
        Dim dialog As Object = If(sender Is mnuFile_PageSetup, New PageSetupDialog, If(sender Is mnuFile_Print, New PrintDialog, New PrintPreviewDialog))
        dialog.Document = printDocument1
        If dialog.ShowDialog() = DialogResult.OK AndAlso sender Is mnuFile_Print Then printDocument1.Print()
        dialog.Dispose()
    End Sub

    Private Sub printDocument1_BeginPrint() Handles printDocument1.BeginPrint
        printPosition = 0
    End Sub

    Private Sub printDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
        ' LineLimit drops a partly visible last line, so MeasureString counts only characters on
        ' whole lines.
        Dim bounds As RectangleF = e.MarginBounds, format As New StringFormat(StringFormatFlags.LineLimit)
        If Not printDocument1.PrintController.IsPreview Then
            ' Mono prints Display units as points.
            e.Graphics.PageUnit = GraphicsUnit.Point
            ' Margins are in hundredths of an inch, so a 100-unit margin becomes 72 points.
            bounds = New RectangleF(bounds.X * 0.72, bounds.Y * 0.72, bounds.Width * 0.72, bounds.Height * 0.72)
        End If
        Dim text = richTextBox1.Text.Substring(printPosition), charactersFitted, linesFilled As Integer
        ' If 5000 characters remain and 1800 fit, characters 0 to 1799 are drawn and printPosition
        ' advances by 1800.
        e.Graphics.MeasureString(text, richTextBox1.Font, bounds.Size, format, charactersFitted, linesFilled)
        e.Graphics.DrawString(text.Substring(0, charactersFitted), richTextBox1.Font, Brushes.Black, bounds, format)
        printPosition += charactersFitted
        e.HasMorePages = printPosition < richTextBox1.TextLength
    End Sub

    Private Sub mnuEdit_Find_Click() Handles mnuEdit_Find.Click
        Dim text = InputBox("Find what:", "Find")
        If text = "" Then Return
        ' The search starts after the current selection, so repeated Finds step to later matches,
        ' and a miss (-1) keeps the selection.
        Dim index = richTextBox1.Find(text, richTextBox1.SelectionStart + richTextBox1.SelectionLength, RichTextBoxFinds.None)
        If index >= 0 Then richTextBox1.Select(index, text.Length)
    End Sub

    Private Sub mnuEdit_Replace_Click() Handles mnuEdit_Replace.Click
        Dim text = InputBox("Find what:", "Replace")
        ' Every case-sensitive occurrence is replaced, and an empty reply deletes them all.
        If text <> "" Then richTextBox1.Text = richTextBox1.Text.Replace(text, InputBox("Replace with:", "Replace"))
    End Sub
End Class
