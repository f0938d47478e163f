Public Class FrmAboutBox

    Private Sub FrmAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The name and version come from the assembly, so the box follows each build.
        Me.Text = My.Application.Info.Title & " のバージョン情報"
        Me.lbl製品名.Text = My.Application.Info.Title
        Me.lblバージョン.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub

End Class
