<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAboutBox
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
        Me.lbl製品名 = New System.Windows.Forms.Label
        Me.lblバージョン = New System.Windows.Forms.Label
        Me.BtnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl製品名
        '
        Me.lbl製品名.Location = New System.Drawing.Point(12, 12)
        Me.lbl製品名.Name = "lbl製品名"
        Me.lbl製品名.Size = New System.Drawing.Size(260, 20)
        Me.lbl製品名.TabIndex = 0
        '
        'lblバージョン
        '
        Me.lblバージョン.Location = New System.Drawing.Point(12, 40)
        Me.lblバージョン.Name = "lblバージョン"
        Me.lblバージョン.Size = New System.Drawing.Size(260, 20)
        Me.lblバージョン.TabIndex = 1
        '
        'BtnOK
        '
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Location = New System.Drawing.Point(197, 70)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 24)
        Me.BtnOK.TabIndex = 2
        Me.BtnOK.Text = "OK"
        '
        'FrmAboutBox
        '
        Me.AcceptButton = Me.BtnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 106)
        Me.Controls.Add(Me.lbl製品名)
        Me.Controls.Add(Me.lblバージョン)
        Me.Controls.Add(Me.BtnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAboutBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl製品名 As System.Windows.Forms.Label
    Friend WithEvents lblバージョン As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button

End Class
