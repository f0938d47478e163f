' The jobs of ../shared/jobs.md, driven through the main window's own buttons and menu items.
Public Class FrmRuikeiStopWatchTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test and calls Dispose after it, so every
    ''' test starts with its own idle window, no total and no count.
    ''' </summary>
    Private ReadOnly mfrm As New FrmRuikeiStopWatch()

    Public Sub New()
        ' Showing the form runs its Load handler before any assertion reads the controls. DoEvents
        ' then handles the messages that showing the window queued.
        mfrm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mfrm.Dispose()
    End Sub

    ' Answers the next modal form of type T once it is shown; the function returned tells whether one was.
    Private Shared Function FncAnswer(Of T As Form)(ByVal answer As Action(Of T)) As Func(Of Boolean)
        ' The timer tick writes this flag and the returned function reads it. Both run on the test
        ' thread, because a WinForms Timer ticks through whatever message loop is pumping,
        ' including the loop of a modal dialog.
        Dim blnSeen As Boolean
        ' Polling every 100 ms is how the test regains control while ShowDialog blocks the click
        ' that opened the dialog.
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each frm As Form In Application.OpenForms
                                     ' The Modal check excludes the main window. That window is
                                     ' also in OpenForms, and when T is Form it would pass the
                                     ' type test.
                                     If TypeOf frm Is T AndAlso frm.Modal Then
                                         ' The timer stops before the answer so that a later tick
                                         ' cannot answer the same form again while it is closing.
                                         tmr.Stop()
                                         blnSeen = True
                                         answer(DirectCast(frm, T))
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        ' Call the returned function only after the action that shows the dialog has returned. It
        ' disposes the timer, and False means no modal T appeared in the meantime.
        Return Function()
                   tmr.Dispose()
                   Return blnSeen
               End Function
    End Function

    Private Sub SubInterval(ByVal intMilliseconds As Integer)
        ' This starts timing, sleeps for real, then stops, so the measured interval should be at
        ' least intMilliseconds long.
        mfrm.BtnstartStop.PerformClick()
        Threading.Thread.Sleep(intMilliseconds)
        mfrm.BtnstartStop.PerformClick()
    End Sub

    <Fact>
    Public Sub Start_OpensIdleMainWindow()
        Assert.Equal("スタート", mfrm.BtnstartStop.Text)
        Assert.Equal("スタート", mfrm.MenuItemスタートストップ.Text)
        ' Joining the three labels checks that all of them are empty with one assertion.
        Assert.Equal(String.Empty, mfrm.lbl経過時間.Text & mfrm.lbl累計時間.Text & mfrm.lbl計測回数.Text)
        Assert.False(mfrm.BtnRuikeiclear.Enabled OrElse mfrm.MenuItem累計リセット.Enabled OrElse mfrm.MenuItemコピー.Enabled)
        Assert.NotNull(mfrm.Icon)
        Assert.NotNull(mfrm.BackgroundImage)
        Assert.NotNull(mfrm.MnuApplication.BackgroundImage)
        Assert.NotNull(mfrm.MenuItemバージョン情報.Image)
        Assert.NotNull(mfrm.Pictrain.Image)

        ' The program itself: the application framework must open the window and keep running.
        ' The test runner runs a shadow copy; the program is started from where it was built.
        Using prc As Process = Process.Start("mono", """" & New Uri(GetType(FrmRuikeiStopWatch).Assembly.CodeBase).LocalPath & """")
            ' WaitForExit returning False after 5000 ms means the process is still running, which
            ' counts as the window having opened. Kill then ends the process inside the Using
            ' block.
            Assert.False(prc.WaitForExit(5000), "the program ended without a window")
            prc.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub StartStop_ShowsPlaceholdersThenIntervalTotalAndCount()
        Dim imgIdle As Image = mfrm.Pictrain.Image
        mfrm.MenuItemスタートストップ.PerformClick()
        Assert.Equal("ストップ", mfrm.BtnstartStop.Text)
        Assert.Equal("計測中", mfrm.lbl経過時間.Text)
        Assert.Equal("累計中", mfrm.lbl累計時間.Text)
        Assert.Equal(ContentAlignment.MiddleCenter, mfrm.lbl経過時間.TextAlign)
        Assert.Equal(ContentAlignment.MiddleCenter, mfrm.lbl累計時間.TextAlign)
        ' While timing, the picture switches to another image. On stop it returns to the very same
        ' idle object, as the later Same check requires.
        Assert.NotSame(imgIdle, mfrm.Pictrain.Image)
        Assert.False(mfrm.BtnRuikeiclear.Enabled OrElse mfrm.MenuItem累計リセット.Enabled OrElse mfrm.MenuItemコピー.Enabled)
        Threading.Thread.Sleep(120)
        mfrm.MenuItemスタートストップ.PerformClick()

        Assert.Equal("スタート", mfrm.MenuItemスタートストップ.Text)
        Assert.Equal(ContentAlignment.MiddleRight, mfrm.lbl経過時間.TextAlign)
        Assert.Same(imgIdle, mfrm.Pictrain.Image)
        Assert.True(mfrm.BtnRuikeiclear.Enabled AndAlso mfrm.MenuItem累計リセット.Enabled AndAlso mfrm.MenuItemコピー.Enabled)
        ' The label must parse as a TimeSpan, so with no days the display has to be in a form
        ' TimeSpan.Parse accepts.
        Dim tms1 As TimeSpan = TimeSpan.Parse(mfrm.lbl経過時間.Text)
        Assert.InRange(tms1.TotalMilliseconds, 120, 5000)
        Assert.Equal(mfrm.lbl経過時間.Text, mfrm.lbl累計時間.Text)
        Assert.Equal("1回計測", mfrm.lbl計測回数.Text)

        ' A second interval adds to the total and the count.
        SubInterval(60)
        Dim tms2 As TimeSpan = TimeSpan.Parse(mfrm.lbl経過時間.Text)
        Dim tmsTotal As TimeSpan = TimeSpan.Parse(mfrm.lbl累計時間.Text)
        ' The 0 to 1 ms margin allows for each label losing its sub-millisecond part separately.
        ' For example, 120.6 + 60.6 = 181.2 ms shown as 120, 60 and 181 gives a difference of 1.
        Assert.InRange((tmsTotal - tms1 - tms2).TotalMilliseconds, 0, 1)
        Assert.Equal("2回計測", mfrm.lbl計測回数.Text)
    End Sub

    <Fact>
    Public Sub Reset_ClearsTotalAndCountFromOneAgain()
        SubInterval(100)
        mfrm.BtnRuikeiclear.PerformClick()
        ' Reset clears the last interval as well as the total and the count, and it disables reset
        ' and copy again.
        Assert.Equal(String.Empty, mfrm.lbl経過時間.Text & mfrm.lbl累計時間.Text & mfrm.lbl計測回数.Text)
        Assert.False(mfrm.BtnRuikeiclear.Enabled OrElse mfrm.MenuItem累計リセット.Enabled OrElse mfrm.MenuItemコピー.Enabled)

        SubInterval(10)
        ' The menu item resets just as the button does, so the next interval counts as the first
        ' and the total equals that interval.
        mfrm.MenuItem累計リセット.PerformClick()
        SubInterval(10)
        Assert.Equal("1回計測", mfrm.lbl計測回数.Text)
        Assert.Equal(mfrm.lbl経過時間.Text, mfrm.lbl累計時間.Text)
    End Sub

    <Fact>
    Public Sub Copy_PutsFourLinesOnTheClipboard()
        ' One second is subtracted because the clipboard time is cut to whole seconds. For
        ' example, a start at 12:00:00.7 is written as 12:00:00, which is earlier than the instant
        ' captured here.
        Dim datBefore As DateTime = Now.AddSeconds(-1)
        SubInterval(10)
        mfrm.MenuItemコピー.PerformClick()
        ' With StringSplitOptions.None, empty parts are kept, so a trailing line break would
        ' produce five items and fail the count.
        Dim strLines() As String = Clipboard.GetText().Split(New String() {vbCrLf}, StringSplitOptions.None)

        Assert.Equal(4, strLines.Length)
        Assert.StartsWith("スタート時刻 = ", strLines(0))
        ' Substring(9) skips the nine-character prefix "スタート時刻 = ".
        Dim datStart As DateTime = DateTime.ParseExact(strLines(0).Substring(9), "yyyy/MM/dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Assert.InRange(datStart, datBefore, Now)
        Assert.Equal("経過時間 = " & mfrm.lbl経過時間.Text, strLines(1))
        Assert.Equal("累計経過時間 = " & mfrm.lbl累計時間.Text, strLines(2))
        Assert.Equal("計測回数 = 1", strLines(3))
    End Sub

    <Fact>
    Public Sub Version_OpensModalAboutBoxWithNameAndVersion()
        Dim strSeen As String = Nothing
        ' The answer is armed before the click because PerformClick does not return until the
        ' modal box closes.
        Dim fncSeen = FncAnswer(Of FrmAboutBox)(Sub(frm)
                                                    strSeen = frm.lbl製品名.Text & " " & frm.lblバージョン.Text
                                                    frm.BtnOK.PerformClick()
                                                End Sub)
        mfrm.MenuItemバージョン情報.PerformClick()
        Assert.True(fncSeen())
        ' The expected text is built from the main program's assembly version, so the box must
        ' show that same assembly's version.
        Assert.Equal("累計ストップウォッチ バージョン " & GetType(FrmRuikeiStopWatch).Assembly.GetName().Version.ToString(), strSeen)

        ' After the dialog closes, timing still works and counts from one.
        SubInterval(10)
        Assert.Equal("1回計測", mfrm.lbl計測回数.Text)
    End Sub

    <Fact>
    Public Sub Exit_ClosesWhileIdleAndAsksWhileTiming()
        ' While timing, Cancel on the question keeps the window open and timing on.
        ' Mono's message box keeps the kind of its icon in alert_type.
        mfrm.BtnstartStop.PerformClick()
        Dim strIcon As String = Nothing
        ' Matching on Form answers any modal form, here the message box. Its private alert_type
        ' field is read through reflection.
        Dim fncAsked = FncAnswer(Of Form)(Sub(frm)
                                              strIcon = frm.GetType().GetField("alert_type", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm).ToString()
                                              ' Setting DialogResult closes the modal box with
                                              ' Cancel.
                                              frm.DialogResult = DialogResult.Cancel
                                          End Sub)
        mfrm.MenuItem終了.PerformClick()
        Assert.True(fncAsked())
        Assert.Equal("Question", strIcon)
        Assert.True(mfrm.Visible)
        Assert.Equal("ストップ", mfrm.BtnstartStop.Text)

        ' While idle it closes at once, without a question.
        mfrm.BtnstartStop.PerformClick()
        fncAsked = FncAnswer(Of Form)(Sub(frm) frm.DialogResult = DialogResult.OK)
        mfrm.Btn終了.PerformClick()
        ' False here means no modal form appeared during the click, so exiting while idle asks no
        ' question.
        Assert.False(fncAsked())
        Assert.False(mfrm.Visible)
    End Sub

    <Theory>
    <InlineData(1, "1日02:03:04.005")>
    <InlineData(0, "02:03:04.005")>
    Public Sub DisplayTimeEdit_ShowsDaysOnlyWhenThereAreAny(ByVal intDays As Integer, ByVal strExpected As String)
        ' The method is private, so it is reached through reflection. It takes one TimeSpan and
        ' returns the display string.
        Dim mth = GetType(FrmRuikeiStopWatch).GetMethod("FncDisplayTimeEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' A TimeSpan of 1 day, 2 h, 3 min, 4 s and 5 ms shows as 1日02:03:04.005. With 0 days the
        ' day part is left out entirely rather than shown as 0日.
        Assert.Equal(strExpected, mth.Invoke(mfrm, New Object() {New TimeSpan(intDays, 2, 3, 4, 5)}))
    End Sub

End Class
