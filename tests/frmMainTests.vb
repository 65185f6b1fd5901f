''' <summary>
''' Exercises the editor form through its non-public members. Member reads a control by reflection,
''' and the tests click items with PerformClick and then check the text box.
''' </summary>
Public Class frmMainTests
    Private ReadOnly form As New GalteNex.frmMain

    Private Function Member(name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    <Fact>
    Sub EditMenuCutsPastesAndDeletes()
        Dim document = Member("richTextBox1")
        document.Text = "one two"
        Member("mnuEdit_SelectAll").PerformClick()
        Member("mnuEdit_Cut").PerformClick()
        Assert.Equal("", document.Text)
        Member("ContextMenu_Text_Paste").PerformClick()
        Assert.Equal("one two", document.Text.TrimEnd())
        ' Selecting the first four characters removes "one " and leaves "two".
        document.Select(0, 4)
        Member("mnuEdit_Delete").PerformClick()
        Assert.Equal("two", document.Text.TrimEnd())
    End Sub

    <Fact>
    Sub SaveWritesTheDocumentToItsFile()
        Dim path = IO.Path.GetTempFileName()
        ' A preset fileName makes Save write directly instead of opening a dialog.
        form.GetType().GetField("fileName", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, path)
        Member("richTextBox1").Text = "saved text"
        Member("mnuFile_Save").PerformClick()
        ' Contains is used because the saved file wraps the text in rich-text markup.
        Assert.Contains("saved text", IO.File.ReadAllText(path))
    End Sub
End Class
