' Runs a small text editor form that reads and writes the RichTextBox text as Shift-JIS and shows
' it in a WebBrowser as an HTML preview. OpenFileDialog1.FileName serves as the current document
' path. Loading a file sets it, the save dialog's FileOk copies its own path into it, and new and
' close clear it, so 上書き保存 either rewrites that path or falls back to the save dialog. File
' reading and writing happen in the dialogs' FileOk handlers, which run before ShowDialog returns,
' so the menu handlers can update the title afterward.
Imports System.IO

Public Class wordpad

    Private Sub 開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' FileOk has already loaded the file by the time ShowDialog returns OK, so only the title
        ' is set here; opening memo.txt gives "memo.txt - CalbeVan".
        Me.Text = Path.GetFileName(OpenFileDialog1.FileName) + " - CalbeVan"
        状態.Text = "エディタ:ファイルを開きました"
    End Sub


    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        RichTextBox1.Text = System.IO.File.ReadAllText(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
        状態.Text = "エディタ:ファイルを開きました"
    End Sub

    Private Sub 保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' This reads OpenFileDialog1's name, not SaveFileDialog1's. It works because
        ' SaveFileDialog1_FileOk has just copied the saved path there. The status text set here
        ' also replaces the one FileOk set.
        Me.Text = Path.GetFileName(OpenFileDialog1.FileName) + " - CalbeVan"
        状態.Text = "エディタ:文書を保存しました"
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim fpo As StreamWriter
        ' False means an existing file is overwritten, not appended to. The Finally closes the
        ' writer even if Write throws.
        fpo = New StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
        Try
            fpo.Write(RichTextBox1.Text)
        Finally
            fpo.Close()
        End Try
        ' Makes the saved path the current document, so a later 上書き保存 writes there without asking
        ' and the title shows this name.
        OpenFileDialog1.FileName = SaveFileDialog1.FileName
        状態.Text = "エディタ:保存できました"
    End Sub

    Private Sub 上書き保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存ToolStripMenuItem.Click
        ' With no document path yet, 上書き保存 asks for one as 保存 does.
        If OpenFileDialog1.FileName = "" Then
            保存ToolStripMenuItem_Click(sender, e)
            Exit Sub
        End If
        Dim fpo As StreamWriter
        fpo = New StreamWriter(OpenFileDialog1.FileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
        Try
            fpo.Write(RichTextBox1.Text)
        Finally
            fpo.Close()
        End Try
        ' Reloads what was just written, so the box shows the text after the Shift-JIS round trip.
        ' Characters Shift-JIS cannot encode may come back changed.
        RichTextBox1.Text = System.IO.File.ReadAllText(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
        状態.Text = "エディタ:保存しました"
    End Sub

    Private Sub 全て選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全て選択ToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub


    Private Sub 日付時刻ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日付時刻ToolStripMenuItem.Click
        ' Now() is turned into text in the current culture's date format and added at the end of
        ' the text, not at the caret.
        RichTextBox1.AppendText(Now())
    End Sub

    Private Sub 新規作成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成ToolStripMenuItem.Click
        RichTextBox1.Text = ""
        ' Clearing the path makes the next 上書き保存 open the save dialog.
        OpenFileDialog1.FileName = ""
        Me.Text = "新規文書 - CalbeVan"
        状態.Text = ""
    End Sub

    Private Sub 閉じるToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じるToolStripMenuItem.Click
        RichTextBox1.Text = ""
        OpenFileDialog1.FileName = ""
        ' Also clears the name the save dialog would propose next time.
        SaveFileDialog1.FileName = ""
        Me.Text = "CalbeVan 文書パッド"
        状態.Text = ""
    End Sub

    Private Sub 元に戻すToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元に戻すToolStripMenuItem.Click
        If RichTextBox1.CanUndo = True Then
            RichTextBox1.Undo()
            ' Clearing the buffer right after undoing allows only one undo step. A second 元に戻す
            ' finds CanUndo False and does nothing.
            RichTextBox1.ClearUndo()
        End If
    End Sub

    Private Sub 切り取りToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切り取りToolStripMenuItem.Click
        If RichTextBox1.SelectionLength > 0 Then
            RichTextBox1.Cut()
        End If
    End Sub

    Private Sub コピーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーToolStripMenuItem.Click
        If RichTextBox1.SelectionLength > 0 Then
            RichTextBox1.Copy()
        End If
    End Sub

    Private Sub 貼り付けToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼り付けToolStripMenuItem.Click
        ' Only text-format clipboard data is pasted, so images and other formats are ignored.
        If Clipboard.ContainsData(DataFormats.Text) Then
            RichTextBox1.Paste()
        End If
    End Sub

    Private Sub StatusTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusTimer.Tick
        時間表示.Text = Now()
    End Sub


    Private Sub PVBrowserTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PVBrowserTimer.Tick
        ' Each tick replaces the preview with the editor text parsed as HTML. This raises
        ' Navigated and DocumentCompleted below, so the status label is rewritten on every tick.
        WebBrowser1.DocumentText = RichTextBox1.Text
    End Sub

    Private Sub 手動更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 手動更新ToolStripMenuItem.Click
        WebBrowser1.DocumentText = RichTextBox1.Text
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        状態.Text = "プレビュー:エディタ文字列読み込み開始"
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        状態.Text = "プレビュー:エディタ文字列読み込み完了"
    End Sub

    Private Sub WebBrowser1_NewWindow(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        状態.Text = "プレビュー:ポップアップ発生"
    End Sub

    ''' <summary>
    ''' End stops the program at once, so unsaved text is not written and no form closing events
    ''' run.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        End
    End Sub
End Class
