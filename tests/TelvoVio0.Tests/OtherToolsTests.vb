Imports System.Numerics

Public Class OtherToolsTests
    <Fact>
    Public Sub EachTabComputesItsResult()
        UI.Run(Sub() WithTool(Of frmOtherTools)("Other Tools",
            Sub(tool)
                tool.txtDivisor1.Text = "12"
                tool.txtDivisor2.Text = "18"
                tool.txtDivisor3.Text = "30"
                tool.btnDivisor.PerformClick()
                Assert.Equal("6", tool.txtDiviResult.Text)
                tool.TabMain.SelectedTabPage = tool.tabBCNN
                tool.txtMulti1.Text = "4"
                tool.txtMulti2.Text = "6"
                tool.txtMulti3.Text = "10"
                tool.btnMulti.PerformClick()
                Assert.Equal("60", tool.txtMultiResult.Text)
                tool.TabMain.SelectedTabPage = tool.tabThuasoNT
                tool.txtPrimesInput.Text = "360"
                tool.btnPrimes.PerformClick()
                Assert.Equal("2×2×2×3×3×5", tool.txtPrimesResult.Text)
            End Sub))
    End Sub

    <Fact>
    Public Sub NumbersPastLongStayExact()
        Dim big = BigInteger.Parse("123456789012345678901234567890")
        Assert.Equal(big, UCLNBIG3(big * 2, big * 3, big * 5))
        Assert.Equal(big * 30, BCNNBIG3(big * 2, big * 3, big * 5))
    End Sub

    <Theory>
    <InlineData(1, "")>
    <InlineData(97, "97")>
    <InlineData(1024, "2×2×2×2×2×2×2×2×2×2")>
    Public Sub PrimeFactorsOfEdgeValues(ByVal number As Decimal, ByVal factors As String)
        Assert.Equal(factors, ThuaSoNguyenTo(number))
    End Sub

    <Fact>
    Public Sub DeterminantsFollowTheirRules()
        Assert.Equal(-2.0, DinhThuc2(1, 2, 3, 4))
        Assert.Equal(-3.0, DinhThuc3(1, 2, 3, 4, 5, 6, 7, 8, 10))
    End Sub
End Class
