''' <summary>
''' Drives the equation tool as a user would: it fills the coefficient boxes, clicks a solve button
''' inside UI.Run and compares the text left in the result labels. Inputs carry over between clicks
''' within a test, so each step changes only the boxes it needs. The detailed-solution test reuses
''' one dialog, reading it from a WhenShown callback and closing it there. The last two theories
''' call SolvingQdEquation and SolvingThEquation directly, then read the shared Nghiem and x1.
''' </summary>
Public Class EquationTests
    <Fact>
    Public Sub QuadraticTabShowsBothRoots()
        UI.Run(Sub() WithTool(Of frmSolvingEquation)("Solving Equation",
            Sub(tool)
                ' x² - 3x + 2 gives Δ = 9 - 8 = 1, so the roots (3 ± 1) / 2 are 2 and 1, and here
                ' the larger is listed first.
                tool.txtBac2a.Text = "1"
                tool.txtBac2b.Text = "-3"
                tool.txtBac2c.Text = "2"
                tool.btnBac2Solve.PerformClick()
                Assert.Equal("This equation has two real root:  x = 2  or  x = 1", tool.lbBac2Nghiem.Text)
                ' a stays 1, so this is x² + 2x + 5, with Δ = 4 - 20 = -16, which is below zero.
                tool.txtBac2b.Text = "2"
                tool.txtBac2c.Text = "5"
                tool.btnBac2Solve.PerformClick()
                Assert.Equal("This equation has no real root", tool.lbBac2Nghiem.Text)
                ' With b still 2, a = 0 leaves the linear 2x + 4 = 0, solved as x = -2; the
                ' detailed solution instead rejects a = 0.
                tool.txtBac2a.Text = "0"
                tool.txtBac2c.Text = "4"
                tool.btnBac2Solve.PerformClick()
                Assert.Equal("This equation has one real root:  x = -2", tool.lbBac2Nghiem.Text)
            End Sub))
    End Sub

    <Fact>
    Public Sub CubicTabCountsTheRealRoots()
        UI.Run(Sub() WithTool(Of frmSolvingEquation)("Solving Equation",
            Sub(tool)
                ' Selects the cubic tab first, as a user would. The count sentence goes to
                ' lbNumofRoot and the roots go to lbBac3Nghiem.
                tool.MainTab.SelectedTabPage = tool.tabBac3
                ' (x - 1)(x - 2)(x - 4)
                tool.txtBac3a.Text = "1"
                ' Expanded, that product is x³ - 7x² + 14x - 8.
                tool.txtBac3b.Text = "-7"
                tool.txtBac3c.Text = "14"
                tool.txtBac3d.Text = "-8"
                tool.btnBac3Solve.PerformClick()
                Assert.Equal("This equation has three real root:", tool.lbNumofRoot.Text)
                ' The roots come as "x = r" joined by "  or  ", and Substring(4) drops the "x = ".
                ' Rounding to 9 places absorbs small floating error in computed roots, and sorting
                ' frees the check from the order the roots are listed in.
                Dim roots = tool.lbBac3Nghiem.Text.Split({"  or  "}, StringSplitOptions.None).Select(Function(r) Math.Round(CDbl(r.Substring(4)), 9)).OrderBy(Function(r) r)
                Assert.Equal({1.0, 2.0, 4.0}, roots)
                ' x³ - 8 has the one real root 2.
                tool.txtBac3b.Text = "0"
                tool.txtBac3c.Text = "0"
                tool.btnBac3Solve.PerformClick()
                Assert.Equal("This equation has one real root:", tool.lbNumofRoot.Text)
                Assert.Equal("x = 2", tool.lbBac3Nghiem.Text)
            End Sub))
    End Sub

    <Fact>
    Public Sub DetailedSolutionShowsDeltaCaseAndRoots()
        UI.Run(Sub() WithTool(Of frmSolvingEquation)("Solving Equation",
            Sub(tool)
                ' This is the default form instance, so every call of Show below reuses the same
                ' dialog.
                Dim detail = Forms.frmSolvingEquation_detail
                ' Sets the quadratic boxes, registers a reader for when the dialog appears, then
                ' clicks the detail button. It returns four label texts and Label5's visibility as
                ' text, or Nothing if the dialog never appeared.
                Dim Show = Function(a As String, b As String, c As String) As String()
                               tool.txtBac2a.Text = a
                               tool.txtBac2b.Text = b
                               tool.txtBac2c.Text = c
                               Dim shown As String() = Nothing
                               WhenShown(detail, Sub()
                                                     ' Lets Mono finish showing it, so that the bracket's Visible reads as set.
                                                     Application.DoEvents()
                                                     shown = {detail.Label1.Text, detail.Label2.Text, detail.Label3.Text, detail.Label4.Text, detail.Label5.Visible.ToString()}
                                                     ' Closes the dialog from inside the callback, so it
                                                     ' is already hidden when the detail button's click
                                                     ' returns.
                                                     detail.btnOK.PerformClick()
                                                 End Sub)
                               tool.btnBac2Baigiai.PerformClick()
                               Assert.False(detail.Visible)
                               Return shown
                           End Function
                ' a = 0 is not a quadratic: the input message instead of a solution.
                Assert.Equal({"Please check your input again!"}, Messages(Sub() Show("0", "2", "4")))
                ' Δ = (-3)² - 4·1·2 = 1, and Label5's visibility is read as the string "True".
                Assert.Equal({"Δ = 1", "Because Δ > 0, this equation has two real root:", "x  =  2", "x  =  1", "True"}, Show("1", "-3", "2"))
                ' Shown again, it solves the equation entered now.
                Assert.Equal({"Δ = 1", "Because Δ > 0, this equation has two real root:", "x  =  3", "x  =  2", "True"}, Show("1", "-5", "6"))
            End Sub))
    End Sub

    <Theory>
    <InlineData(0, 0, 5, "This equation has no real root", 1.0)>
    <InlineData(0, 0, 0, "x is a member of R", 1.0)>
    <InlineData(0, 2, -4, "", 2.0)>
    <InlineData(1, -2, 1, "", 1.0)>
    Public Sub QuadraticSolverHandlesLinearAndDoubleRootCases(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal text As String, ByVal root As Double)
        ' In these rows Nghiem holds a sentence only for the no-root and every-x cases. It stays
        ' empty when x1 carries a root, as with 2x - 4 = 0 giving 2, or x² - 2x + 1 with Δ = 0
        ' giving the double root 1.
        SolvingQdEquation(a, b, c)
        Assert.Equal(text, Nghiem)
        Assert.Equal(root, x1)
    End Sub

    <Theory>
    <InlineData(1, 0, 0, 8, -2.0)>
    <InlineData(1, 0, 3, -4, 1.0)>
    <InlineData(1, 0, -3, -4, 2.19582334)>
    Public Sub CubicSolverFindsTheRealRootInEachSingleRootBranch(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double, ByVal root As Double)
        ' Delta 0 with a negative cube root; delta below 0; delta above 0 with |k| over 1.
        SolvingThEquation(a, b, c, d)
        ' A precision of 6 rounds both values to 6 decimals, so 2.19582334, the real root of x³ -
        ' 3x - 4, is compared as 2.195823.
        Assert.Equal(root, x1, 6)
    End Sub
End Class
