''' <summary>
''' Checks the system-of-equations, base-conversion and random-number tools through their forms,
''' using inputs whose answers can be checked by hand.
''' </summary>
Public Class SystemBaseRandomTests
    <Fact>
    Public Sub SystemsOfTwoAndThreeUnknownsAreSolved()
        UI.Run(Sub() WithTool(Of frmSysofEquations)("Solving System of Equations",
            Sub(tool)
                ' 2x + y = 5, x - y = 1
                tool.txt2a1.Text = "2" : tool.txt2b1.Text = "1" : tool.txt2c1.Text = "5"
                tool.txt2a2.Text = "1" : tool.txt2b2.Text = "-1" : tool.txt2c2.Text = "1"
                ' From x - y = 1, x = y + 1; then 2(y + 1) + y = 5 gives y = 1 and x = 2.
                tool.btnSolve2.PerformClick()
                Assert.Equal("x = 2  ,  y = 1", tool.lbResult2.Text)
                ' x + y + z = 6, 2y + 5z = -4, 2x + 5y - z = 27
                tool.MainTab.SelectedTabPage = tool.tabThree
                tool.txt3a1.Text = "1" : tool.txt3b1.Text = "1" : tool.txt3c1.Text = "1" : tool.txt3d1.Text = "6"
                tool.txt3a2.Text = "0" : tool.txt3b2.Text = "2" : tool.txt3c2.Text = "5" : tool.txt3d2.Text = "-4"
                tool.txt3a3.Text = "2" : tool.txt3b3.Text = "5" : tool.txt3c3.Text = "-1" : tool.txt3d3.Text = "27"
                tool.btnSolve3.PerformClick()
                ' Check: 5 + 3 - 2 = 6, 6 - 10 = -4, and 10 + 15 + 2 = 27.
                Assert.Equal("x = 5  ,  y = 3  ,  z = -2", tool.lbResult3.Text)
            End Sub))
    End Sub

    <Fact>
    Public Sub SystemWithZeroDeterminantHasNoUniqueSolution()
        UI.Run(Sub() WithTool(Of frmSysofEquations)("Solving System of Equations",
            Sub(tool)
                tool.txt2a1.Text = "1" : tool.txt2b1.Text = "1" : tool.txt2c1.Text = "1"
                tool.txt2a2.Text = "2" : tool.txt2b2.Text = "2" : tool.txt2c2.Text = "2"
                tool.btnSolve2.PerformClick()
                ' The second equation is the first one doubled, so the determinant 1·2 - 1·2 is 0.
                ' Many pairs solve it, and the tool reports that none is unique.
                Assert.Equal("This system has no unique solution", tool.lbResult2.Text)
            End Sub))
    End Sub

    <Fact>
    Public Sub BaseNumberSystemShowsTheNumberInFourBases()
        UI.Run(Sub() WithTool(Of frmBase)("Base Number System",
            Sub(tool)
                tool.txtNumber.Text = "255"
                tool.btnConvert.PerformClick()
                ' 255 is 11111111 in base 2, 377 in base 8 and FF in base 16, with the hex digits
                ' in upper case.
                Assert.Equal({"11111111", "377", "255", "FF"}, {tool.txtBase2.Text, tool.txtBase8.Text, tool.txtBase10.Text, tool.txtBase16.Text})
                ' cboBase sets the input's base: "1a" read in base 16 is 1·16 + 10 = 26, and the
                ' lower-case digit is accepted.
                tool.cboBase.Text = "16"
                tool.txtNumber.Text = "1a"
                tool.btnConvert.PerformClick()
                Assert.Equal("26", tool.txtBase10.Text)
            End Sub))
    End Sub

    <Fact>
    Public Sub RandomNumbersStayInTheRangeAndReachBothEnds()
        UI.Run(Sub() WithTool(Of frmRandom)("Random Number Generator",
            Sub(tool)
                tool.txtFrom.Text = "3"
                tool.txtTo.Text = "7"
                Dim seen As New HashSet(Of Integer)
                For i = 1 To 300
                    tool.btnGenerate.PerformClick()
                    ' These are 300 draws from 3 to 7 inclusive. Each value is missed with chance
                    ' (4/5)^300, so all five should appear.
                    seen.Add(CInt(tool.lbResult.Text.Substring("Random number: ".Length)))
                Next
                ' Equality means no value fell outside the range and both ends were reached.
                Assert.Equal({3, 4, 5, 6, 7}, seen.OrderBy(Function(n) n))
            End Sub))
    End Sub
End Class
