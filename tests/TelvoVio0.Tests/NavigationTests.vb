''' <summary>
''' Checks how tools are reached from the main window. Each of the ten captions is opened through
''' three entry points, the side menu must stay hidden while any tool is open, and the quick-launch
''' box matches free text to a tool through FindChild. Each test closes what it opened, since
''' OpenTool expects exactly one open child.
''' </summary>
Public Class NavigationTests
    ''' <summary>Each tool's caption, as its ribbon button, side-menu link and application-menu item show it, and its FormChild index.</summary>
    Private Shared ReadOnly Tools As (Caption As String, Index As Integer)() = {
        ("Solving Equation", 1), ("Solving System of Equations", 2), ("Calculate π using Probability", 3),
        ("Fibonacci Number", 4), ("Base Number System", 5), ("Other Tools", 6), ("Calculate It Quickly", 7),
        ("Factorial", 8), ("Random Number Generator", 9), ("Fermat Number", 10)}

    ''' <summary>
    ''' Single throws unless exactly one MDI child is open, so a tool left open by an earlier step
    ''' fails the next lookup.
    ''' </summary>
    Private Shared Function OpenTool() As Form
        Return Main().MdiChildren.Single()
    End Function

    <Fact>
    Public Sub EachToolOpensFromRibbonSideMenuAndApplicationMenu()
        UI.Run(Sub()
                   Dim window = Main()
                   For Each tool In Tools
                       ' Each caption is opened three ways in turn, and the child is closed before
                       ' the next way is tried.
                       Dim ways As Action() = {
                           Sub() Click(window.RibbonControl, tool.Caption),
                           Sub() ClickLink(window.NavBarTools, tool.Caption),
                           Sub()
                               ' The application menu is a popup, so it is shown first; the form
                               ' holding its items is then searched for the caption.
                               window.ApplicationMenu.ShowPopup(New Point(0, 0))
                               Click(window.PopupControlContainer1.FindForm(), tool.Caption)
                           End Sub}
                       For Each way In ways
                           ' The quiz asks for its level first; OK keeps the easiest.
                           WhenShown(Forms.frmCalcIt_tools, Sub() Forms.frmCalcIt_tools.btnOK.PerformClick())
                           way()
                           Dim child = OpenTool()
                           Try
                               Assert.Equal(tool.Caption, child.Text)
                               Assert.Equal(FormWindowState.Maximized, child.WindowState)
                               ' FormChild at the tool's Index reads 1 while the tool is open and
                               ' 0 once it is closed.
                               Assert.Equal(1, FormChild(tool.Index))
                               Assert.False(window.NavBarTools.Visible)
                           Finally
                               child.Close()
                           End Try
                           Assert.Equal(0, FormChild(tool.Index))
                       Next
                   Next
                   ' The side menu's return is checked only after Pump(300) lets queued messages
                   ' run.
                   Pump(300)
                   Assert.True(window.NavBarTools.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SideMenuStaysHiddenWhileAnyToolIsOpen()
        UI.Run(Sub()
                   Dim window = Main()
                   ' Two tools are opened so that closing one still leaves an open child.
                   Click(window.RibbonControl, "Factorial")
                   Click(window.RibbonControl, "Fermat Number")
                   Forms.frmFactorial.Close()
                   Pump(300)
                   Assert.False(window.NavBarTools.Visible)
                   Forms.frmFermat.Close()
                   Pump(300)
                   Assert.True(window.NavBarTools.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickLaunchOpensTheMatchingToolAndClearsTheBox()
        UI.Run(Sub()
                   Dim window = Main()
                   ' A partial caption is enough. On success the box is emptied, while an
                   ' unmatched query stays in it.
                   window.txtToolQuick.EditValue = "Fibona"
                   Click(window.RibbonStatusBar, "Launch")
                   Assert.Equal("Fibonacci Number", OpenTool().Text)
                   Assert.Equal("", window.txtToolQuick.EditValue)
                   OpenTool().Close()
               End Sub)
    End Sub

    <Theory>
    <InlineData("set of equations", "Solving System of Equations")>
    <InlineData("EQUATION", "Solving Equation")>
    <InlineData("base fibonacci", "Base Number System")>
    <InlineData("Base Number System", "Base Number System")>
    <InlineData("pi", "Calculate π using Probability")>
    <InlineData("quiz", "Calculate It Quickly")>
    Public Sub FindChildTakesTheFirstRuleThatMatches(ByVal query As String, ByVal caption As String)
        ' The rows pin the order of FindChild's rules. "set of equations" contains "equation" yet
        ' opens the system solver, and "base fibonacci" names two tools yet opens the base one;
        ' "EQUATION" shows that case is ignored.
        UI.Run(Sub()
                   Main().txtToolQuick.EditValue = query
                   ' Answers the quiz's level dialog in case this row opens it.
                   WhenShown(Forms.frmCalcIt_tools, Sub() Forms.frmCalcIt_tools.btnOK.PerformClick())
                   FindChild()
                   Assert.Equal(caption, OpenTool().Text)
                   OpenTool().Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UnknownQueryOpensNothingAndSaysSo()
        UI.Run(Sub()
                   Dim window = Main()
                   ' "system" alone matches no rule, even though it appears in a caption.
                   window.txtToolQuick.EditValue = "system"
                   Assert.Equal({"Sorry! We don't understand what you mean!"}, Messages(AddressOf FindChild))
                   Assert.Empty(window.MdiChildren)
                   Assert.Equal("system", window.txtToolQuick.EditValue)
                   ' Empties the box the test filled, since a failed search leaves the text in
                   ' place.
                   window.txtToolQuick.EditValue = ""
               End Sub)
    End Sub
End Class
