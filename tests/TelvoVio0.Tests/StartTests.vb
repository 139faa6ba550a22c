Public Class StartTests
    <Fact>
    Public Sub MainLoadFillsItsLabelsAndTheClockTicks()
        UI.Run(Sub()
                   Dim window = Main()
                   Dim info = Global.TelvoVio._0.My.MyProject.Application.Info
                   Assert.Equal(info.Title, window.lbAppName.Text)
                   Assert.Equal(info.Copyright, window.lbCopyright.Text)
                   Assert.Equal(3, window.RibbonControl.Pages.Count)
                   Assert.Equal(10, window.NavBarTools.Items.Count)
                   Pump(300)
                   Assert.Matches("^\d\d:\d\d:\d\d$", window.lbTime.Caption)
                   Assert.NotEqual("00:00:00", window.lbTime.Caption)
               End Sub)
    End Sub

    <Fact>
    Public Sub SplashAndResolutionNoticeFillTheirLabels()
        UI.Run(Sub()
                   Dim info = Global.TelvoVio._0.My.MyProject.Application.Info
                   Using splash As New frmSplash
                       splash.Show()
                       Assert.Equal(info.Copyright, splash.lbCopyright.Text)
                       Assert.Equal("Version 4.0.0.0", splash.lbVersion.Text)
                   End Using
                   Using notice As New frmErrorResolution
                       notice.Show()
                       Dim size = Screen.PrimaryScreen.Bounds.Size
                       Assert.StartsWith("Your current resolution is " & size.Width & "x" & size.Height & ".", notice.lbError.Text)
                       notice.btnIgnore.PerformClick()
                       Assert.False(notice.Visible)
                   End Using
               End Sub)
    End Sub
End Class
