Imports System.IO
Imports System.Text
Imports Xunit

' Each job of the editor through a shown wordpad, its menu items clicked as a user would.
Public Class WordpadTests
    Implements IDisposable

    Private ReadOnly form As New CalbeVan_WritPad.wordpad()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly sjis As Encoding = Encoding.GetEncoding("Shift-JIS")

    Public Sub New()
        Directory.CreateDirectory(folder)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteMoveTheSelection()
        ' The text ends with a line break, as Mono's paste adds one where the text has none at its end.
        Dim box = form.RichTextBox1
        box.Text = "abcdef" & vbLf
        box.Select(1, 2)
        form.コピーToolStripMenuItem.PerformClick()
        Assert.Equal("abcdef" & vbLf, box.Text)
        box.Select(0, 0)
        form.コピーToolStripMenuItem.PerformClick()
        form.切り取りToolStripMenuItem.PerformClick()
        Assert.Equal("abcdef" & vbLf, box.Text)
        box.Select(4, 0)
        form.貼り付けToolStripMenuItem.PerformClick()
        Assert.Equal("abcdbcef" & vbLf, box.Text)
        box.Select(0, 1)
        form.切り取りToolStripMenuItem.PerformClick()
        Assert.Equal("bcdbcef" & vbLf, box.Text)
        box.Select(3, 0)
        form.貼り付けToolStripMenuItem.PerformClick()
        Assert.Equal("bcdabcef" & vbLf, box.Text)
    End Sub

    <Fact>
    Public Sub PasteWithAnEmptyClipboardLeavesTheText()
        Clipboard.Clear()
        form.RichTextBox1.Text = "そのまま"
        form.貼り付けToolStripMenuItem.PerformClick()
        Assert.Equal("そのまま", form.RichTextBox1.Text)
        Assert.False(form.IsDisposed)
    End Sub
End Class
