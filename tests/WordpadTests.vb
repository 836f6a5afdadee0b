Imports System.IO
Imports System.Text
Imports Xunit

' Each job of the editor through a shown wordpad, its menu items clicked as a user would.
Public Class WordpadTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own freshly
    ''' shown wordpad and its own temporary folder.
    ''' </summary>
    Private ReadOnly form As New CalbeVan_WritPad.wordpad()
    ''' <summary>
    ''' A random folder name keeps the tests' files apart; Dispose deletes it recursively along with
    ''' every file a test wrote.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Test input files are written with this encoding, and saved files are compared byte for byte
    ''' against it.
    ''' </summary>
    Private ReadOnly sjis As Encoding = Encoding.GetEncoding("Shift-JIS")
    ''' <summary>
    ''' Open and Save dialogs block the PerformClick call until they close, so this timer answers
    ''' them from inside the dialog's own message loop, checking every 100 ms.
    ''' </summary>
    Private WithEvents dialogTimer As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Holds the file name the next dialog should accept, or Nothing to cancel it.
    ''' </summary>
    Private dialogAnswer As String

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Showing the form puts it in Application.OpenForms, which the tick handler uses to tell
        ' the form apart from a dialog.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer goes first so that no tick can run against a disposed form.
        dialogTimer.Dispose()
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    ' Answers the next Open or Save dialog: types fileName into its file name box and accepts it,
    ' or cancels it when fileName is Nothing.
    Private Sub AnswerDialog(fileName As String)
        dialogAnswer = fileName
        ' Must be called before the menu click, since that click does not return until the dialog
        ' has been answered.
        dialogTimer.Start()
    End Sub

    Private Sub dialogTimer_Tick(sender As Object, e As EventArgs) Handles dialogTimer.Tick
        ' The most recently opened form is taken as the dialog; while only the wordpad is open,
        ' the handler returns and keeps polling.
        Dim dialog = Application.OpenForms(Application.OpenForms.Count - 1)
        If dialog Is form Then Return
        ' Stopping here means each AnswerDialog call answers exactly one dialog.
        dialogTimer.Stop()
        If dialogAnswer Is Nothing Then
            dialog.CancelButton.PerformClick()
            Return
        End If
        ' The editable (DropDown) combo box is taken as the file name box; First throws if the
        ' dialog has none.
        dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = dialogAnswer
        dialog.AcceptButton.PerformClick()
    End Sub

    <Fact>
    Public Sub NewDocumentEmptiesTheEditor()
        form.RichTextBox1.Text = "古い文書"
        form.状態.Text = "エディタ:ファイルを開きました"
        form.OpenFileDialog1.FileName = Path.Combine(folder, "古い.txt")
        form.新規作成ToolStripMenuItem.PerformClick()
        Assert.Equal("", form.RichTextBox1.Text)
        Assert.Equal("", form.OpenFileDialog1.FileName)
        Assert.Equal("新規文書 - CalbeVan", form.Text)
        Assert.Equal("", form.状態.Text)
    End Sub

    <Fact>
    Public Sub OpenReadsShiftJisAndCancelLeavesTheText()
        Dim file = Path.Combine(folder, "メモ.txt")
        ' Writing raw bytes with a lone LF checks that opening decodes Shift-JIS and keeps the
        ' line break as it is.
        IO.File.WriteAllBytes(file, sjis.GetBytes("一行目の日本語" & vbLf & "二行目"))
        AnswerDialog(file)
        form.開くToolStripMenuItem.PerformClick()
        Assert.Equal("一行目の日本語" & vbLf & "二行目", form.RichTextBox1.Text)
        Assert.Equal("メモ.txt - CalbeVan", form.Text)
        Assert.Equal("エディタ:ファイルを開きました", form.状態.Text)

        form.RichTextBox1.Text = "残す文書"
        ' Cancelling the dialog must leave the current text untouched.
        AnswerDialog(Nothing)
        form.開くToolStripMenuItem.PerformClick()
        Assert.Equal("残す文書", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesShiftJisAndOverwriteSaveWritesBackToTheSamePath()
        Dim file = Path.Combine(folder, "保存.txt")
        form.RichTextBox1.Text = "保存する文書" & vbLf & "二行目"
        ' With no document path yet, 上書き保存 asks for one as 保存 does; cancelling it saves nothing.
        AnswerDialog(Nothing)
        form.上書き保存ToolStripMenuItem.PerformClick()
        Assert.Equal("CalbeVan 文書パッド", form.Text)
        Assert.Equal("", form.状態.Text)

        AnswerDialog(file)
        form.保存ToolStripMenuItem.PerformClick()
        Assert.Equal(sjis.GetBytes("保存する文書" & vbLf & "二行目"), IO.File.ReadAllBytes(file))
        Assert.Equal("保存.txt - CalbeVan", form.Text)

        ' The Hangul syllable has no place in Shift-JIS, so it comes back as Shift-JIS stored it.
        form.RichTextBox1.Text = "書き直した文書 한"
        form.上書き保存ToolStripMenuItem.PerformClick()
        Assert.Equal(sjis.GetBytes("書き直した文書 한"), IO.File.ReadAllBytes(file))
        ' After saving, the box holds the Shift-JIS round trip of its text rather than the text
        ' that was typed.
        Assert.Equal(sjis.GetString(sjis.GetBytes("書き直した文書 한")), form.RichTextBox1.Text)
        Assert.NotEqual("書き直した文書 한", form.RichTextBox1.Text)
        Assert.Equal("エディタ:保存しました", form.状態.Text)
    End Sub

    <Fact>
    Public Sub CloseEmptiesTheEditorAndForgetsThePath()
        form.RichTextBox1.Text = "閉じる文書"
        form.状態.Text = "エディタ:保存できました"
        form.OpenFileDialog1.FileName = Path.Combine(folder, "閉じる.txt")
        form.SaveFileDialog1.FileName = Path.Combine(folder, "閉じる.txt")
        form.閉じるToolStripMenuItem.PerformClick()
        Assert.Equal("", form.RichTextBox1.Text)
        Assert.Equal("CalbeVan 文書パッド", form.Text)
        Assert.Equal("", form.状態.Text)
        Assert.Equal("", form.OpenFileDialog1.FileName)
        Assert.Equal("", form.SaveFileDialog1.FileName)
    End Sub

    <Fact>
    Public Sub UndoRevertsTheLastEditOnce()
        ' Mono's RichTextBox reverts a typed-in edit (SelectedText) reliably only at the end of the text.
        form.RichTextBox1.Text = "文書"
        ' Offset 2 is the end of the two-character text, where the existing comment says undo is
        ' reliable.
        form.RichTextBox1.Select(2, 0)
        form.RichTextBox1.SelectedText = "の続き"
        form.元に戻すToolStripMenuItem.PerformClick()
        Assert.Equal("文書", form.RichTextBox1.Text)
        ' One undo spends the whole history, so the second click is a no-op.
        Assert.False(form.RichTextBox1.CanUndo)
        form.元に戻すToolStripMenuItem.PerformClick()
        Assert.Equal("文書", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SelectAllCoversTheWholeText()
        form.RichTextBox1.Text = "全部の文字"
        form.全て選択ToolStripMenuItem.PerformClick()
        Assert.Equal(0, form.RichTextBox1.SelectionStart)
        ' 全部の文字 is 5 characters long.
        Assert.Equal(5, form.RichTextBox1.SelectionLength)
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteMoveTheSelection()
        ' The text ends with a line break, as Mono's paste adds one where the text has none at its end.
        Dim box = form.RichTextBox1
        box.Text = "abcdef" & vbLf
        ' Selects "bc", which copying puts on the clipboard without changing the text.
        box.Select(1, 2)
        form.コピーToolStripMenuItem.PerformClick()
        Assert.Equal("abcdef" & vbLf, box.Text)
        ' With an empty selection, both copy and cut leave the clipboard holding "bc" and the text
        ' unchanged.
        box.Select(0, 0)
        form.コピーToolStripMenuItem.PerformClick()
        form.切り取りToolStripMenuItem.PerformClick()
        Assert.Equal("abcdef" & vbLf, box.Text)
        box.Select(4, 0)
        form.貼り付けToolStripMenuItem.PerformClick()
        ' "bc" pasted at 4 gives "abcd"+"bc"+"ef".
        Assert.Equal("abcdbcef" & vbLf, box.Text)
        box.Select(0, 1)
        form.切り取りToolStripMenuItem.PerformClick()
        ' Cutting "a" leaves "bcdbcef" and replaces the clipboard with "a".
        Assert.Equal("bcdbcef" & vbLf, box.Text)
        box.Select(3, 0)
        form.貼り付けToolStripMenuItem.PerformClick()
        Assert.Equal("bcdabcef" & vbLf, box.Text)
    End Sub

    <Fact>
    Public Sub PasteWithAnEmptyClipboardLeavesTheText()
        ' With nothing on the clipboard, paste has nothing to insert.
        Clipboard.Clear()
        form.RichTextBox1.Text = "そのまま"
        form.貼り付けToolStripMenuItem.PerformClick()
        Assert.Equal("そのまま", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub DateAndTimeIsAppendedAtTheEnd()
        form.RichTextBox1.Text = "日付:"
        ' The caret is at the start, yet the stamp must land at the end, after the three
        ' characters that Substring(3) skips.
        form.RichTextBox1.Select(0, 0)
        ' Going back one second allows for a formatted time that drops fractions of a second.
        Dim before = Now.AddSeconds(-1)
        form.日付時刻ToolStripMenuItem.PerformClick()
        Assert.StartsWith("日付:", form.RichTextBox1.Text)
        Dim stamp = CDate(form.RichTextBox1.Text.Substring(3))
        Assert.InRange(stamp, before, Now)
    End Sub

    <Fact>
    Public Sub StatusTimerShowsTheTime()
        form.時間表示.Text = ""
        Dim before = Now.AddSeconds(-1)
        Dim until = Now.AddSeconds(5)
        While form.時間表示.Text = "" AndAlso Now < until
            ' The status timer ticks only while messages are pumped, so this loop pumps them for
            ' up to five seconds.
            Application.DoEvents()
        End While
        Assert.InRange(CDate(form.時間表示.Text), before, Now)
    End Sub
End Class
