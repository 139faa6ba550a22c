''' <summary>
''' Main window that routes the user to the program's tool forms and manages its own tray-icon
''' state. Each tool has a ribbon button and a nav bar link, and both pass the same form to
''' ShowChild. A timer refreshes the clock caption, shows the tool nav bar when FormChild holds zero
''' in every slot from 1 to FormChildCounter, and keeps the tray menu's hide and return items in
''' step with the window's visibility. Hiding swaps the window for a tray icon with a balloon tip,
''' and restoring does the reverse. On load it checks the primary screen height and fills the about
''' labels from assembly info.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Holds the count of FormChild slots equal to zero. It is rebuilt on every timer tick.
    ''' </summary>
    Dim frmCount
    ''' <summary>
    ''' Size of the primary screen, read once when the form loads.
    ''' </summary>
    Dim screensize As Size
    Private Sub btnSolvingEquation_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSolvingEquation.ItemClick
        Call ShowChild(frmSolvingEquation)
    End Sub

    Private Sub navSolvingEquation_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSolvingEquation.LinkClicked
        Call ShowChild(frmSolvingEquation)
    End Sub

    Private Sub tmTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmTime.Tick
        lbTime.Caption = TimeString
        ' The field persists between ticks, so it is reset here. Otherwise counts would pile up
        ' and stop matching FormChildCounter after the first tick.
        frmCount = 0
        For i = 1 To FormChildCounter
            If FormChild(i) = 0 Then
                frmCount = frmCount + 1
            End If
        Next i
        ' With FormChildCounter = 3 and slots 0,0,0, the count is 3 and the nav bar is shown. With
        ' slots 0,5,0, the count is 2 and nothing changes, because this handler never hides the
        ' bar. With FormChildCounter = 0, the loop is skipped, 0 equals 0, and the bar is shown.
        If frmCount = FormChildCounter Then
            NavBarTools.Show()
        End If
        ' The tray menu's hide item is enabled only while the window is visible, and its return
        ' item only while it is hidden. Because this runs on the timer, the states can lag a
        ' change in visibility by up to one tick.
        btnShoinNof.Enabled = Me.Visible()
        btnReturn.Enabled = Not Me.Visible()
    End Sub
    Private Sub btnRandom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRandom.ItemClick
        Call ShowChild(frmRandom)
    End Sub
    Private Sub navRandom_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRandom.LinkClicked
        Call ShowChild(frmRandom)
    End Sub
    Private Sub btnFibonacci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFibonacci.ItemClick
        Call ShowChild(frmFibonacci)
    End Sub
    Private Sub navFibonacci_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFibonacci.LinkClicked
        Call ShowChild(frmFibonacci)
    End Sub
    Private Sub btnSysofEqua_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSysofEqua.ItemClick
        Call ShowChild(frmSysofEquations)
    End Sub
    Private Sub navSysofEqua_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSysofEqua.LinkClicked
        Call ShowChild(frmSysofEquations)
    End Sub
    Private Sub btnOtherTools_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOtherTools.ItemClick
        Call ShowChild(frmOtherTools)
    End Sub
    Private Sub navOtherTools_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navOtherTools.LinkClicked
        Call ShowChild(frmOtherTools)
    End Sub
    Private Sub btnFermat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFermat.ItemClick
        Call ShowChild(frmFermat)
    End Sub
    Private Sub navFermat_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFermat.LinkClicked
        Call ShowChild(frmFermat)
    End Sub

    Private Sub btnExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExit.ItemClick
        ' Closes all forms and ends the application's message loop.
        Application.Exit()
    End Sub

    Private Sub btnQuick_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuick.ItemClick
        Call FindChild()
    End Sub

    Private Sub btnFactorial_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFactorial.ItemClick
        Call ShowChild(frmFactorial)
    End Sub

    Private Sub navFactorial_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFactorial.LinkClicked
        Call ShowChild(frmFactorial)
    End Sub

    Private Sub btnBase_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBase.ItemClick
        Call ShowChild(frmBase)
    End Sub

    Private Sub navBase_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBase.LinkClicked
        Call ShowChild(frmBase)
    End Sub

    Private Sub NotifyIcon_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon.MouseClick
        ' The popup opens at the cursor, moved 462 pixels to the left with the same vertical
        ' position.
        ApplicationMenu.ShowPopup(MousePosition - New Point(462, 0))
    End Sub

    Private Sub btnRestore_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRestore.ItemClick
        ' This is the reverse of btnHide: the window comes back and the tray icon is removed.
        Me.Show()
        NotifyIcon.Visible = False
    End Sub

    Private Sub btnHide_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHide.ItemClick
        ' The icon is made visible before the balloon tip is requested, since the tip is shown
        ' from the icon. The requested timeout is 3000 milliseconds.
        NotifyIcon.Visible = True
        NotifyIcon.ShowBalloonTip(3000)
        Me.Hide()
    End Sub

    Private Sub NotifyIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon.MouseDoubleClick
        Me.Show()
        NotifyIcon.Visible = False
        ' Unlike btnRestore, this also closes the application menu popup, which may be open from a
        ' single click on the icon.
        ApplicationMenu.HidePopup()
    End Sub

    Private Sub btnShoinNof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShoinNof.Click
        NotifyIcon.Visible = True
        NotifyIcon.ShowBalloonTip(3000)
        Me.Hide()
        ' This matches btnHide, and also closes the popup menu this item is clicked from.
        ApplicationMenu.HidePopup()
    End Sub

    Private Sub btnExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitMenu.Click
        Application.Exit()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Show()
        NotifyIcon.Visible = False
        ' This matches the tray double-click path.
        ApplicationMenu.HidePopup()
    End Sub


    Private Sub btnPI_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPI.ItemClick
        Call ShowChild(frmPI)
    End Sub

    Private Sub navPI_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPI.LinkClicked
        Call ShowChild(frmPI)
    End Sub

    Private Sub btnCalcIt_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcIt.ItemClick
        Call ShowChild(frmCalcIt)
    End Sub

    Private Sub navCalcIt_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCalcIt.LinkClicked
        Call ShowChild(frmCalcIt)
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        screensize = Screen.PrimaryScreen.Bounds.Size
        ' A screen height below 768 gives a beep and a modal dialog. Loading goes on once the
        ' dialog closes.
        If screensize.Height < 768 Then
            Call Beep()
            frmErrorResolution.ShowDialog()
        End If
        RibbonControl.SelectedPage = ribpgControl
        lbAppName.Text = My.Application.Info.Title
        ' The label's current text is the format string. If it holds "{0}.{1}" and the version is
        ' 2.5, it becomes "2.5".
        lbVersion.Text = String.Format(lbVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        lbCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        ' The dialog is modal, so the main window waits until it closes.
        frmAbout.ShowDialog()
    End Sub

    Private Sub btnVisitUs_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVisitUs.ItemClick
        ' The address is handed to the shell, which opens it with the default handler.
        Process.Start("http://www.sample-site.example")
    End Sub

    Private Sub PopupControlContainer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupControlContainer1.Click
        ' Clicking the popup container opens the same address as btnVisitUs.
        Process.Start("http://www.sample-site.example")
    End Sub
End Class
