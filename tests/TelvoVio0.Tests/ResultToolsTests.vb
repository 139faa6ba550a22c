''' <summary>
''' Checks the big-number tools: factorial, Fibonacci and Fermat results with their digit counts,
''' the main window's progress bar during a factorial, and the result ribbon that colours and cuts
''' the result label.
''' </summary>
Public Class ResultToolsTests
    <Fact>
    Public Sub FactorialShowsTheProductAndMovesTheProgressBar()
        UI.Run(Sub() WithTool(Of frmFactorial)("Factorial",
            Sub(tool)
                Dim bar = Main().prcsTool
                Dim furthest As Double = 0
                ' Records the highest value the progress bar reaches while the factorial runs.
                Dim watch As DevExpress.XtraBars.BarEditItem.EditValueChangedEventHandler = Sub() furthest = Math.Max(furthest, CDbl(bar.EditValue))
                AddHandler bar.EditValueChanged, watch
                tool.txtFac.Text = "10"
                tool.btnFac.PerformClick()
                RemoveHandler bar.EditValueChanged, watch
                Assert.Equal("3628800", tool.lbResult.Text)
                ' 10! = 3628800, which has 7 digits.
                Assert.Equal("Digits: 7", tool.lbDigit.Caption)
                ' The bar's value is compared with its Width: it must pass 90% of the width during
                ' the run and be back at 0 afterwards.
                Assert.True(furthest > bar.Width * 0.9)
                Assert.Equal(0, CDbl(bar.EditValue))
                tool.txtFac.Text = "0"
                tool.btnFac.PerformClick()
                ' 0! = 1.
                Assert.Equal("1", tool.lbResult.Text)
                ' A click on 3 while 25! is computed is not taken.
                tool.txtFac.Text = "25"
                ' BeginInvoke only posts the click, which runs when the UI thread next processes
                ' messages; that can happen during the 25! run, and the label must still end with
                ' 25!.
                tool.BeginInvoke(Sub()
                                     tool.txtFac.Text = "3"
                                     tool.btnFac.PerformClick()
                                 End Sub)
                tool.btnFac.PerformClick()
                Assert.Equal("15511210043330985984000000", tool.lbResult.Text)
            End Sub))
    End Sub

    <Fact>
    Public Sub FibonacciShowsTheNumberAndItsDigits()
        UI.Run(Sub() WithTool(Of frmFibonacci)("Fibonacci Number",
            Sub(tool)
                ' F(10) = 55, F(2) = 1 and F(0) = 0. F(100) has 21 digits, and its digit count is
                ' the only one checked.
                For Each pair In {("10", "55"), ("2", "1"), ("0", "0"), ("100", "354224848179261915075")}
                    tool.txtFib.Text = pair.Item1
                    tool.btnFib.PerformClick()
                    Assert.Equal(pair.Item2, tool.lbFibResult.Text)
                Next
                Assert.Equal("Digits: 21", tool.lbDigit.Caption)
            End Sub))
    End Sub

    <Fact>
    Public Sub FermatShowsTheNumberAndItsDigits()
        UI.Run(Sub() WithTool(Of frmFermat)("Fermat Number",
            Sub(tool)
                tool.txtFer.Text = "3"
                ' 2^(2³) + 1 = 257.
                tool.btnFer.PerformClick()
                Assert.Equal("257", tool.txtResult.Text)
                Assert.Equal("Digits: 3", tool.lbDigit.Caption)
                tool.txtFer.Text = "10"
                tool.btnFer.PerformClick()
                ' 2^1024 + 1 has 309 digits, which is beyond what a Double can hold.
                Assert.Equal("Digits: 309", tool.lbDigit.Caption)
            End Sub))
    End Sub

    <Fact>
    Public Sub ResultRibbonSetsColoursAndCutsTheResult()
        UI.Run(Sub() WithTool(Of frmFibonacci)("Fibonacci Number",
            Sub(tool)
                tool.txtFib.Text = "10"
                tool.btnFib.PerformClick()
                ' The colour buttons take the colour that their dialog gives.
                tool.btnText.EditValue = Color.Red
                tool.btnBack.EditValue = Color.Yellow
                Assert.Equal(Color.Red, tool.lbFibResult.ForeColor)
                Assert.Equal(Color.Yellow, tool.lbFibResult.BackColor)
                Click(tool.RibbonControlText, "Cut")
                ' Cut empties the label, and the digit count drops to 0 with it.
                Assert.Equal("", tool.lbFibResult.Text)
                Assert.Equal("Digits: 0", tool.lbDigit.Caption)
            End Sub))
    End Sub
End Class
