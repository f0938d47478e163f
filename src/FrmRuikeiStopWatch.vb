' A cumulative stopwatch form in which one start/stop action, from the button or the menu,
' switches between idle and measuring. Stopping measures the time since the recorded start, adds
' it to a running total and counts one more measurement. Reset clears the total and the count, and
' copy puts the start time and the displayed results on the clipboard. Both reset and copy are
' enabled only while idle after a stop. Load must run first, since it prepares the two bitmaps
' that start/stop swaps.
Option Strict On
Option Explicit On

Public Class FrmRuikeiStopWatch

    ''' <summary>
    ''' True from a start until the next stop; SubstartStop branches on it and FormClosing checks
    ''' it.
    ''' </summary>
    Private mbln計測中 As Boolean
    Private mdatstarttime As DateTime
    ''' <summary>
    ''' Sum of all completed intervals; only SubClear sets it back to zero.
    ''' </summary>
    Private mRuikeiLength As TimeSpan
    Private mbmp表示中 As Bitmap
    Private mbmp計測中 As Bitmap

    ''' <summary>
    ''' Completed measurements since the last clear, shown with the format "########0".
    ''' </summary>
    Private mdec計測回数 As Decimal

    Private Sub MenuItem終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem終了.Click
        Me.Close()
    End Sub
    Private Sub MenuItemコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemコピー.Click
        ' Builds the text from the label contents rather than recomputing, so it reports what the
        ' last stop displayed.
        Dim strClip As String
        strClip = My.Resources.Cstrclipスタート時刻
        strClip = strClip & Format(mdatstarttime, "yyyy/MM/dd HH:mm:ss")
        strClip = strClip & vbCrLf & Me.lbl経過時間名称.Text & " = " & Me.lbl経過時間.Text
        strClip = strClip & vbCrLf & Me.lbl累計時間名称.Text & " = " & Me.lbl累計時間.Text
        strClip = strClip & vbCrLf & My.Resources.Cstrclip計測回数 & Format(mdec計測回数, "########0")
        My.Computer.Clipboard.SetText(strClip)
    End Sub
    Private Sub MenuItemスタートストップ_Click(sender As Object, e As EventArgs) Handles MenuItemスタートストップ.Click
        Call SubstartStop()
    End Sub
    Private Sub MenuItem累計リセット_Click(sender As Object, e As EventArgs) Handles MenuItem累計リセット.Click
        Call SubClear()
    End Sub

    Private Sub MenuItemバージョン情報_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemバージョン情報.Click
        My.Forms.FrmAboutBox.ShowDialog()
    End Sub

    Private Sub FrmRuikeiStopWatch_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not mbln計測中 Then Exit Sub


        ' Asked only while measuring; Cancel keeps the form open, while OK closes it and the
        ' running interval is never added to the total.
        If MsgBoxResult.Cancel = MsgBox("終了しますか？", _
                MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Me.Text) Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub


    Private Sub FrmRuikeiStopWatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mbln計測中 = False
        BtnstartStop.Text = My.Resources.cstrStart
        Me.MenuItemスタートストップ.Text = My.Resources.cstrStart
        Call SubClear()
        ' Copies of the resource images with white made transparent, so the picture box background
        ' shows through.
        mbmp表示中 = New Bitmap(My.Resources.TrainPict表示中)
        mbmp表示中.MakeTransparent(Color.White)
        mbmp計測中 = New Bitmap(My.Resources.TrainPict計測中)
        mbmp計測中.MakeTransparent(Color.White)
        Me.Pictrain.Image = mbmp表示中
    End Sub

    Private Sub BtnstartStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnstartStop.Click
        Call SubstartStop()
    End Sub
    ''' <summary>
    ''' Toggles state; the stop branch finishes an interval and the start branch begins one.
    ''' </summary>
    Private Sub SubstartStop()
        If mbln計測中 Then
            BtnstartStop.Text = My.Resources.cstrStart
            Dim tmsLength As TimeSpan
            ' For example, a start at 10:00:00.000 and a stop at 10:01:30.250 give 00:01:30.250,
            ' which is shown and then added to the total.
            tmsLength = Now.Subtract(mdatstarttime)
            lbl経過時間.TextAlign = ContentAlignment.MiddleRight
            lbl経過時間.Text = FncDisplayTimeEdit(tmsLength)
            mRuikeiLength = mRuikeiLength.Add(tmsLength)
            lbl累計時間.TextAlign = ContentAlignment.MiddleRight
            lbl累計時間.Text = FncDisplayTimeEdit(mRuikeiLength)
            mdec計測回数 = mdec計測回数 + 1
            lbl計測回数.Text = Format(mdec計測回数, "########0") & My.Resources.Cstr計測回数
            mbln計測中 = False
            Pictrain.Image = mbmp表示中
            BtnRuikeiclear.Enabled = True
            MenuItem累計リセット.Enabled = True
            MenuItemコピー.Enabled = True
            MenuItemスタートストップ.Text = My.Resources.cstrStart
        Else 'If mbln計測中 Then
            BtnstartStop.Text = My.Resources.cstrStop
            lbl経過時間.TextAlign = ContentAlignment.MiddleCenter
            lbl経過時間.Text = My.Resources.CStr計測中
            lbl累計時間.TextAlign = ContentAlignment.MiddleCenter
            lbl累計時間.Text = My.Resources.CStr累計中
            ' Reset and copy stay disabled during an interval, so the total cannot be cleared
            ' mid-measurement.
            BtnRuikeiclear.Enabled = False
            MenuItem累計リセット.Enabled = False
            MenuItemコピー.Enabled = False
            MenuItemスタートストップ.Text = My.Resources.cstrStop
            Pictrain.Image = mbmp計測中
            ' The start time is taken after the UI updates, so their cost is not counted.
            mdatstarttime = Now
            mbln計測中 = True

        End If 'If mbln計測中 Then

    End Sub

    Private Sub BtnRuikeiclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRuikeiclear.Click
        Call SubClear()
    End Sub

    Private Sub Btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn終了.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Leaves the measuring flag and start time untouched; Load calls it, and its button and menu
    ''' item are disabled while measuring.
    ''' </summary>
    Private Sub SubClear()
        mRuikeiLength = TimeSpan.Zero
        mdec計測回数 = 0
        lbl経過時間.Text = String.Empty
        lbl累計時間.Text = String.Empty
        lbl計測回数.Text = String.Empty
        BtnRuikeiclear.Enabled = False
        MenuItem累計リセット.Enabled = False
        MenuItemコピー.Enabled = False
    End Sub

    Private Function FncDisplayTimeEdit(ByVal pTimeSpan As TimeSpan) As String
        With pTimeSpan
            Dim strDay As String
            ' The day prefix appears only from one whole day upward; for example, 1 day 2 h 3 min
            ' 4.5 s gives "1日02:03:04.500", and 4.5 s gives "00:00:04.500".
            If .Days > 0 Then
                strDay = Format(.Days, "##0") & "日"
            Else
                strDay = String.Empty
            End If
            Return strDay & Format(.Hours, "00") & ":" & Format(.Minutes, "00") & ":" & Format(.Seconds, "00") & "." & Format(.Milliseconds, "000")
        End With
    End Function

End Class
