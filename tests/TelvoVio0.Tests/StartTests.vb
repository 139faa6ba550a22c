Public Class StartTests
    <Fact>
    Public Sub MainLoadFillsItsLabelsAndTheClockTicks()
        UI.Run(Sub()
                   Dim window = Main()
                   Dim info = Global.TelvoVio._0.My.MyProject.Application.Info
                   Assert.Equal(info.Title, window.lbAppName.Text)
                   Assert.Equal(info.Copyright, window.lbCopyright.Text)
                   ' Pump lets the clock tick, after which the caption must hold a time as
                   ' two-digit hours, minutes and seconds, not 00:00:00.
                   Pump(300)
                   Assert.Matches("^\d\d:\d\d:\d\d$", window.lbTime.Caption)
                   Assert.NotEqual("00:00:00", window.lbTime.Caption)
               End Sub)
    End Sub

    <Fact>
    Public Sub SplashAndResolutionNoticeFillTheirLabels()
        UI.Run(Sub()
                   Dim info = Global.TelvoVio._0.My.MyProject.Application.Info
                   ' The forms are shown modelessly so the test can read their labels, and Using
                   ' disposes each form afterwards.
                   Using splash As New frmSplash
                       splash.Show()
                       Assert.Equal(info.Title, splash.lbApp.Text)
                       Assert.Equal(info.Copyright, splash.lbCopyright.Text)
                   End Using
                   Using notice As New frmErrorResolution
                       notice.Show()
                       Dim size = Screen.PrimaryScreen.Bounds.Size
                       ' For a 1920×1080 screen, the text must start with "Your current resolution
                       ' is 1920x1080.".
                       Assert.StartsWith("Your current resolution is " & size.Width & "x" & size.Height & ".", notice.lbError.Text)
                       notice.btnIgnore.PerformClick()
                       Assert.False(notice.Visible)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowInNotificationsHidesToTheTrayAndReturnBringsTheWindowBack()
        UI.Run(Sub()
                   Dim window = Main()
                   Click(window.RibbonControl, "Show in Notifications")
                   ' The window hides and the tray icon appears in its place.
                   Assert.False(window.Visible)
                   Assert.True(window.NotifyIcon.Visible)
                   ' A click on the tray icon opens the application menu; its Return button is enabled on the clock's tick.
                   window.ApplicationMenu.ShowPopup(New Point(0, 0))
                   Pump(300)
                   Click(window.PopupControlContainer1.FindForm(), "Return")
                   Assert.True(window.Visible)
                   Assert.False(window.NotifyIcon.Visible)
               End Sub)
    End Sub
End Class
