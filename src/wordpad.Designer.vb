<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wordpad
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wordpad))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.新規作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.上書き保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton
        Me.元に戻すToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.全て選択ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.切り取りToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.コピーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.貼り付けToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton
        Me.日付時刻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.状態 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.時間表示 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.TextEditor = New System.Windows.Forms.TabPage
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton
        Me.手動更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.StatusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PVBrowserTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton
        Me.HTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘッダToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.整形領域ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStripContainer1.BottomToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.TextEditor.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.ToolStripDropDownButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(241, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripLabel1.Text = "メイン"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成ToolStripMenuItem, Me.開くToolStripMenuItem, Me.保存ToolStripMenuItem, Me.上書き保存ToolStripMenuItem, Me.閉じるToolStripMenuItem, Me.ToolStripSeparator3, Me.終了ToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.rainbow_documents
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(70, 22)
        Me.ToolStripDropDownButton1.Text = "ファイル"
        '
        '新規作成ToolStripMenuItem
        '
        Me.新規作成ToolStripMenuItem.Name = "新規作成ToolStripMenuItem"
        Me.新規作成ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.新規作成ToolStripMenuItem.Text = "新規作成"
        '
        '開くToolStripMenuItem
        '
        Me.開くToolStripMenuItem.Name = "開くToolStripMenuItem"
        Me.開くToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.開くToolStripMenuItem.Text = "開く"
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.保存ToolStripMenuItem.Text = "保存"
        '
        '上書き保存ToolStripMenuItem
        '
        Me.上書き保存ToolStripMenuItem.Name = "上書き保存ToolStripMenuItem"
        Me.上書き保存ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.上書き保存ToolStripMenuItem.Text = "上書き保存"
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.閉じるToolStripMenuItem.Text = "閉じる"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(128, 6)
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すToolStripMenuItem, Me.ToolStripSeparator2, Me.全て選択ToolStripMenuItem, Me.ToolStripSeparator4, Me.切り取りToolStripMenuItem, Me.コピーToolStripMenuItem, Me.貼り付けToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = My.Resources.Resources.wighets
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripDropDownButton2.Text = "編集"
        '
        '元に戻すToolStripMenuItem
        '
        Me.元に戻すToolStripMenuItem.Name = "元に戻すToolStripMenuItem"
        Me.元に戻すToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.元に戻すToolStripMenuItem.Text = "元に戻す"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(116, 6)
        '
        '全て選択ToolStripMenuItem
        '
        Me.全て選択ToolStripMenuItem.Name = "全て選択ToolStripMenuItem"
        Me.全て選択ToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.全て選択ToolStripMenuItem.Text = "全て選択"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(116, 6)
        '
        '切り取りToolStripMenuItem
        '
        Me.切り取りToolStripMenuItem.Name = "切り取りToolStripMenuItem"
        Me.切り取りToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.切り取りToolStripMenuItem.Text = "切り取り"
        '
        'コピーToolStripMenuItem
        '
        Me.コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        Me.コピーToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.コピーToolStripMenuItem.Text = "コピー"
        '
        '貼り付けToolStripMenuItem
        '
        Me.貼り付けToolStripMenuItem.Name = "貼り付けToolStripMenuItem"
        Me.貼り付けToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.貼り付けToolStripMenuItem.Text = "貼り付け"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.日付時刻ToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = My.Resources.Resources.rainbow_documents1
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripDropDownButton3.Text = "挿入"
        '
        '日付時刻ToolStripMenuItem
        '
        Me.日付時刻ToolStripMenuItem.Name = "日付時刻ToolStripMenuItem"
        Me.日付時刻ToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.日付時刻ToolStripMenuItem.Text = "日付・時刻"
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.BottomToolStripPanel
        '
        Me.ToolStripContainer1.BottomToolStripPanel.Controls.Add(Me.StatusStrip1)
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.MainTabs)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(540, 367)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(590, 464)
        Me.ToolStripContainer1.TabIndex = 1
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip2)
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip3)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.状態, Me.ToolStripStatusLabel1, Me.時間表示})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(590, 22)
        Me.StatusStrip1.TabIndex = 0
        '
        '状態
        '
        Me.状態.Name = "状態"
        Me.状態.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(101, 17)
        Me.ToolStripStatusLabel1.Text = "コントロール名:状態"
        '
        '時間表示
        '
        Me.時間表示.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.時間表示.Name = "時間表示"
        Me.時間表示.Size = New System.Drawing.Size(11, 17)
        Me.時間表示.Text = "&"
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.TextEditor)
        Me.MainTabs.Controls.Add(Me.TabPage2)
        Me.MainTabs.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.Location = New System.Drawing.Point(0, 0)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(540, 367)
        Me.MainTabs.TabIndex = 0
        '
        'TextEditor
        '
        Me.TextEditor.Controls.Add(Me.RichTextBox1)
        Me.TextEditor.Location = New System.Drawing.Point(4, 21)
        Me.TextEditor.Name = "TextEditor"
        Me.TextEditor.Padding = New System.Windows.Forms.Padding(3)
        Me.TextEditor.Size = New System.Drawing.Size(532, 342)
        Me.TextEditor.TabIndex = 0
        Me.TextEditor.Text = "テキスト編集"
        Me.TextEditor.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AutoWordSelection = True
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.EnableAutoDragDrop = True
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox1.MaxLength = 999999999
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = New System.Drawing.Size(526, 336)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.WebBrowser1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(582, 367)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "プレビュー（InternetExplorerエミュレーター）"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(576, 361)
        Me.WebBrowser1.TabIndex = 0
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripDropDownButton4})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 25)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(165, 25)
        Me.ToolStrip2.TabIndex = 1
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripLabel2.Text = "プレビュー"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.手動更新ToolStripMenuItem})
        Me.ToolStripDropDownButton4.Image = My.Resources.Resources.window
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripDropDownButton4.Text = "ブラウザ操作"
        '
        '手動更新ToolStripMenuItem
        '
        Me.手動更新ToolStripMenuItem.Name = "手動更新ToolStripMenuItem"
        Me.手動更新ToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.手動更新ToolStripMenuItem.Text = "手動でエディタ文字列を反映"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Filter = "テキストドキュメント|*.txt|HTMLドキュメント|*.html|HTMファイル|*.htm|XMLファイル|*.xml" & _
            "|VBスクリプトファイル|*.vbs|Javaスクリプトファイル|*.js|Microsoft Visual Basicソースフ" & _
            "ァイル|*.vb|CalbeVan文書ファイル|*.sbd|全てのファイル|*.*"
        Me.OpenFileDialog1.Title = "ファイルを開く"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "テキストドキュメント|*.txt|HTMLドキュメント|*.html|HTMファイル|*.htm|XMLファイル|*.xml" & _
            "|VBスクリプトファイル|*.vbs|Javaスクリプトファイル|*.js|Microsoft Visual Basicソースフ" & _
            "ァイル|*.vb|CalbeVan文書ファイル|*.sbd|全てのファイル|*.*"
        Me.SaveFileDialog1.Title = "文書の保存"
        '
        'StatusTimer
        '
        Me.StatusTimer.Enabled = True
        '
        'PVBrowserTimer
        '
        Me.PVBrowserTimer.Enabled = True
        Me.PVBrowserTimer.Interval = 9999
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.ToolStripSeparator6, Me.ToolStripDropDownButton5})
        Me.ToolStrip3.Location = New System.Drawing.Point(3, 50)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(145, 25)
        Me.ToolStrip3.TabIndex = 2
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripLabel3.Text = "HTML"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLToolStripMenuItem, Me.ヘッダToolStripMenuItem, Me.整形領域ToolStripMenuItem})
        Me.ToolStripDropDownButton5.Image = My.Resources.Resources.wighets
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(63, 22)
        Me.ToolStripDropDownButton5.Text = "コード"
        '
        'HTMLToolStripMenuItem
        '
        Me.HTMLToolStripMenuItem.Name = "HTMLToolStripMenuItem"
        Me.HTMLToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HTMLToolStripMenuItem.Text = "HTML"
        '
        'ヘッダToolStripMenuItem
        '
        Me.ヘッダToolStripMenuItem.Name = "ヘッダToolStripMenuItem"
        Me.ヘッダToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ヘッダToolStripMenuItem.Text = "ヘッダ"
        '
        '整形領域ToolStripMenuItem
        '
        Me.整形領域ToolStripMenuItem.Name = "整形領域ToolStripMenuItem"
        Me.整形領域ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.整形領域ToolStripMenuItem.Text = "整形領域"
        '
        'wordpad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 464)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "wordpad"
        Me.Text = "CalbeVan 文書パッド"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStripContainer1.BottomToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.BottomToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.TextEditor.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 開くToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上書き保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 元に戻すToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全て選択ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents 日付時刻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 閉じるToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents 状態 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 時間表示 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusTimer As System.Windows.Forms.Timer
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents TextEditor As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents 手動更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PVBrowserTimer As System.Windows.Forms.Timer
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘッダToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 整形領域ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
