<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRuikeiStopWatch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRuikeiStopWatch))
        Me.lbl経過時間名称 = New System.Windows.Forms.Label
        Me.lbl経過時間 = New System.Windows.Forms.Label
        Me.lbl累計時間名称 = New System.Windows.Forms.Label
        Me.BtnRuikeiclear = New System.Windows.Forms.Button
        Me.lbl累計時間 = New System.Windows.Forms.Label
        Me.BtnstartStop = New System.Windows.Forms.Button
        Me.Btn終了 = New System.Windows.Forms.Button
        Me.Pnl経過時間 = New System.Windows.Forms.Panel
        Me.lbl計測回数 = New System.Windows.Forms.Label
        Me.Pictrain = New System.Windows.Forms.PictureBox
        Me.MnuApplication = New System.Windows.Forms.MenuStrip
        Me.Menuファイル = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem終了 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu編集 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem取消 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItemカット = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemコピー = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemペースト = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem削除 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItemスタートストップ = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem累計リセット = New System.Windows.Forms.ToolStripMenuItem
        Me.Menuバージョン情報 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemバージョン情報 = New System.Windows.Forms.ToolStripMenuItem
        Me.Pnl経過時間.SuspendLayout()
        CType(Me.Pictrain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MnuApplication.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl経過時間名称
        '
        Me.lbl経過時間名称.AutoSize = True
        Me.lbl経過時間名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl経過時間名称.Location = New System.Drawing.Point(61, 9)
        Me.lbl経過時間名称.Name = "lbl経過時間名称"
        Me.lbl経過時間名称.Size = New System.Drawing.Size(67, 13)
        Me.lbl経過時間名称.TabIndex = 2
        Me.lbl経過時間名称.Text = "経過時間"
        '
        'lbl経過時間
        '
        Me.lbl経過時間.BackColor = System.Drawing.SystemColors.ControlText
        Me.lbl経過時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl経過時間.ForeColor = System.Drawing.Color.Cyan
        Me.lbl経過時間.Location = New System.Drawing.Point(12, 29)
        Me.lbl経過時間.Name = "lbl経過時間"
        Me.lbl経過時間.Size = New System.Drawing.Size(165, 24)
        Me.lbl経過時間.TabIndex = 3
        Me.lbl経過時間.Text = "999日99:99:99.999"
        Me.lbl経過時間.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl累計時間名称
        '
        Me.lbl累計時間名称.AutoSize = True
        Me.lbl累計時間名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl累計時間名称.Location = New System.Drawing.Point(46, 61)
        Me.lbl累計時間名称.Name = "lbl累計時間名称"
        Me.lbl累計時間名称.Size = New System.Drawing.Size(97, 13)
        Me.lbl累計時間名称.TabIndex = 6
        Me.lbl累計時間名称.Text = "累計経過時間"
        '
        'BtnRuikeiclear
        '
        Me.BtnRuikeiclear.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRuikeiclear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnRuikeiclear.Location = New System.Drawing.Point(189, 83)
        Me.BtnRuikeiclear.Name = "BtnRuikeiclear"
        Me.BtnRuikeiclear.Size = New System.Drawing.Size(106, 24)
        Me.BtnRuikeiclear.TabIndex = 2
        Me.BtnRuikeiclear.Text = "累計リセット"
        Me.BtnRuikeiclear.UseVisualStyleBackColor = False
        '
        'lbl累計時間
        '
        Me.lbl累計時間.BackColor = System.Drawing.SystemColors.ControlText
        Me.lbl累計時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl累計時間.ForeColor = System.Drawing.Color.Yellow
        Me.lbl累計時間.Location = New System.Drawing.Point(12, 82)
        Me.lbl累計時間.Name = "lbl累計時間"
        Me.lbl累計時間.Size = New System.Drawing.Size(165, 24)
        Me.lbl累計時間.TabIndex = 5
        Me.lbl累計時間.Text = "999日99:99:99.999"
        Me.lbl累計時間.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnstartStop
        '
        Me.BtnstartStop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnstartStop.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnstartStop.Location = New System.Drawing.Point(189, 30)
        Me.BtnstartStop.Name = "BtnstartStop"
        Me.BtnstartStop.Size = New System.Drawing.Size(106, 24)
        Me.BtnstartStop.TabIndex = 1
        Me.BtnstartStop.Text = "スタート"
        Me.BtnstartStop.UseVisualStyleBackColor = False
        '
        'Btn終了
        '
        Me.Btn終了.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn終了.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn終了.Location = New System.Drawing.Point(328, 119)
        Me.Btn終了.Name = "Btn終了"
        Me.Btn終了.Size = New System.Drawing.Size(63, 24)
        Me.Btn終了.TabIndex = 2
        Me.Btn終了.Text = "終了"
        Me.Btn終了.UseVisualStyleBackColor = False
        '
        'Pnl経過時間
        '
        Me.Pnl経過時間.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Pnl経過時間.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pnl経過時間.Controls.Add(Me.lbl計測回数)
        Me.Pnl経過時間.Controls.Add(Me.lbl累計時間名称)
        Me.Pnl経過時間.Controls.Add(Me.lbl累計時間)
        Me.Pnl経過時間.Controls.Add(Me.BtnRuikeiclear)
        Me.Pnl経過時間.Controls.Add(Me.lbl経過時間名称)
        Me.Pnl経過時間.Controls.Add(Me.lbl経過時間)
        Me.Pnl経過時間.Controls.Add(Me.BtnstartStop)
        Me.Pnl経過時間.Location = New System.Drawing.Point(10, 32)
        Me.Pnl経過時間.Name = "Pnl経過時間"
        Me.Pnl経過時間.Size = New System.Drawing.Size(310, 119)
        Me.Pnl経過時間.TabIndex = 1
        '
        'lbl計測回数
        '
        Me.lbl計測回数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl計測回数.Location = New System.Drawing.Point(177, 9)
        Me.lbl計測回数.Name = "lbl計測回数"
        Me.lbl計測回数.Size = New System.Drawing.Size(125, 13)
        Me.lbl計測回数.TabIndex = 7
        Me.lbl計測回数.Text = "999999999回計測"
        Me.lbl計測回数.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Pictrain
        '
        Me.Pictrain.BackColor = System.Drawing.Color.Transparent
        Me.Pictrain.Location = New System.Drawing.Point(329, 37)
        Me.Pictrain.Name = "Pictrain"
        Me.Pictrain.Size = New System.Drawing.Size(60, 60)
        Me.Pictrain.TabIndex = 4
        Me.Pictrain.TabStop = False
        '
        'MnuApplication
        '
        Me.MnuApplication.AutoSize = False
        Me.MnuApplication.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MnuApplication.BackgroundImage = My.Resources.Resources.Rswatchmenu
        Me.MnuApplication.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MnuApplication.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menuファイル, Me.Menu編集, Me.Menuバージョン情報})
        Me.MnuApplication.Location = New System.Drawing.Point(0, 0)
        Me.MnuApplication.Name = "MnuApplication"
        Me.MnuApplication.Size = New System.Drawing.Size(399, 24)
        Me.MnuApplication.TabIndex = 5
        '
        'Menuファイル
        '
        Me.Menuファイル.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem終了})
        Me.Menuファイル.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Menuファイル.Name = "Menuファイル"
        Me.Menuファイル.ShortcutKeyDisplayString = ""
        Me.Menuファイル.Size = New System.Drawing.Size(58, 20)
        Me.Menuファイル.Text = "ファイル"
        '
        'MenuItem終了
        '
        Me.MenuItem終了.Name = "MenuItem終了"
        Me.MenuItem終了.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.MenuItem終了.Size = New System.Drawing.Size(132, 22)
        Me.MenuItem終了.Text = "終了"
        '
        'Menu編集
        '
        Me.Menu編集.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem取消, Me.MenuItemSep1, Me.MenuItemカット, Me.MenuItemコピー, Me.MenuItemペースト, Me.MenuItem削除, Me.MenuItemSep2, Me.MenuItemスタートストップ, Me.MenuItem累計リセット})
        Me.Menu編集.Name = "Menu編集"
        Me.Menu編集.Size = New System.Drawing.Size(41, 20)
        Me.Menu編集.Text = "編集"
        '
        'MenuItem取消
        '
        Me.MenuItem取消.Enabled = False
        Me.MenuItem取消.Name = "MenuItem取消"
        Me.MenuItem取消.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.MenuItem取消.Size = New System.Drawing.Size(167, 22)
        Me.MenuItem取消.Text = "取り消し"
        '
        'MenuItemSep1
        '
        Me.MenuItemSep1.Name = "MenuItemSep1"
        Me.MenuItemSep1.Size = New System.Drawing.Size(164, 6)
        '
        'MenuItemカット
        '
        Me.MenuItemカット.Enabled = False
        Me.MenuItemカット.Name = "MenuItemカット"
        Me.MenuItemカット.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.MenuItemカット.Size = New System.Drawing.Size(167, 22)
        Me.MenuItemカット.Text = "切り取り"
        '
        'MenuItemコピー
        '
        Me.MenuItemコピー.Name = "MenuItemコピー"
        Me.MenuItemコピー.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.MenuItemコピー.Size = New System.Drawing.Size(167, 22)
        Me.MenuItemコピー.Text = "コピー"
        '
        'MenuItemペースト
        '
        Me.MenuItemペースト.Enabled = False
        Me.MenuItemペースト.Name = "MenuItemペースト"
        Me.MenuItemペースト.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.MenuItemペースト.Size = New System.Drawing.Size(167, 22)
        Me.MenuItemペースト.Text = "貼り付け"
        '
        'MenuItem削除
        '
        Me.MenuItem削除.Enabled = False
        Me.MenuItem削除.Name = "MenuItem削除"
        Me.MenuItem削除.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MenuItem削除.Size = New System.Drawing.Size(167, 22)
        Me.MenuItem削除.Text = "削除"
        '
        'MenuItemSep2
        '
        Me.MenuItemSep2.Name = "MenuItemSep2"
        Me.MenuItemSep2.Size = New System.Drawing.Size(164, 6)
        '
        'MenuItemスタートストップ
        '
        Me.MenuItemスタートストップ.Name = "MenuItemスタートストップ"
        Me.MenuItemスタートストップ.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.MenuItemスタートストップ.Size = New System.Drawing.Size(167, 22)
        Me.MenuItemスタートストップ.Text = "＊＊＊＊"
        '
        'MenuItem累計リセット
        '
        Me.MenuItem累計リセット.Name = "MenuItem累計リセット"
        Me.MenuItem累計リセット.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.MenuItem累計リセット.Size = New System.Drawing.Size(167, 22)
        Me.MenuItem累計リセット.Text = "累計リセット"
        '
        'Menuバージョン情報
        '
        Me.Menuバージョン情報.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Menuバージョン情報.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemバージョン情報})
        Me.Menuバージョン情報.Name = "Menuバージョン情報"
        Me.Menuバージョン情報.Size = New System.Drawing.Size(94, 20)
        Me.Menuバージョン情報.Text = "バージョン情報"
        '
        'MenuItemバージョン情報
        '
        Me.MenuItemバージョン情報.BackColor = System.Drawing.SystemColors.Control
        Me.MenuItemバージョン情報.Image = My.Resources.Resources.累計ストップウォッチ16
        Me.MenuItemバージョン情報.Name = "MenuItemバージョン情報"
        Me.MenuItemバージョン情報.Size = New System.Drawing.Size(224, 22)
        Me.MenuItemバージョン情報.Text = "累計ストップウォッチについて..."
        '
        'FrmRuikeiStopWatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.Frm累計stopwatchback2
        Me.ClientSize = New System.Drawing.Size(399, 158)
        Me.Controls.Add(Me.MnuApplication)
        Me.Controls.Add(Me.Pictrain)
        Me.Controls.Add(Me.Pnl経過時間)
        Me.Controls.Add(Me.Btn終了)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmRuikeiStopWatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "累計ストップウォッチ"
        Me.Pnl経過時間.ResumeLayout(False)
        Me.Pnl経過時間.PerformLayout()
        CType(Me.Pictrain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MnuApplication.ResumeLayout(False)
        Me.MnuApplication.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl経過時間名称 As System.Windows.Forms.Label
    Friend WithEvents lbl経過時間 As System.Windows.Forms.Label
    Friend WithEvents BtnstartStop As System.Windows.Forms.Button
    Friend WithEvents BtnRuikeiclear As System.Windows.Forms.Button
    Friend WithEvents lbl累計時間 As System.Windows.Forms.Label
    Friend WithEvents lbl累計時間名称 As System.Windows.Forms.Label
    Friend WithEvents Btn終了 As System.Windows.Forms.Button
    Friend WithEvents Pnl経過時間 As System.Windows.Forms.Panel
    Friend WithEvents Pictrain As System.Windows.Forms.PictureBox
    Friend WithEvents lbl計測回数 As System.Windows.Forms.Label
    Friend WithEvents MnuApplication As System.Windows.Forms.MenuStrip
    Friend WithEvents Menuファイル As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem終了 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu編集 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem取消 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemカット As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemペースト As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem削除 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemスタートストップ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItem累計リセット As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemバージョン情報 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menuバージョン情報 As System.Windows.Forms.ToolStripMenuItem

End Class
