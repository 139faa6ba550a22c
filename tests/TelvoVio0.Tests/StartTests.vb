Public Class StartTests
    <Fact>
    Public Sub MainLoadFillsItsLabels()
        UI.Run(Sub()
                   Dim main = Global.TelvoVio._0.My.MyProject.Forms.frmMain
                   main.Show()
                   Dim info = Global.TelvoVio._0.My.MyProject.Application.Info
                   Assert.Equal(info.Title, main.lbAppName.Text)
                   Assert.Equal(info.Copyright, main.lbCopyright.Text)
                   Assert.Same(main.ribpgControl, main.RibbonControl.SelectedPage)
               End Sub)
    End Sub
End Class
