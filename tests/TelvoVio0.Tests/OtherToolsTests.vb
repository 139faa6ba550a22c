''' <summary>
''' Checks the greatest-common-divisor, least-common-multiple and prime-factor tabs through the
''' form, and calls ThuaSoNguyenTo directly on edge values.
''' </summary>
Public Class OtherToolsTests
    <Fact>
    Public Sub EachTabComputesItsResult()
        UI.Run(Sub() WithTool(Of frmOtherTools)("Other Tools",
            Sub(tool)
                tool.txtDivisor1.Text = "12"
                tool.txtDivisor2.Text = "18"
                tool.txtDivisor3.Text = "8"
                ' gcd(12, 18) = 6, and gcd(6, 8) = 2.
                tool.btnDivisor.PerformClick()
                Assert.Equal("2", tool.txtDiviResult.Text)
                tool.TabMain.SelectedTabPage = tool.tabBCNN
                tool.txtMulti1.Text = "12"
                tool.txtMulti2.Text = "18"
                tool.txtMulti3.Text = "8"
                ' lcm(12, 18) = 36, and lcm(36, 8) = 72.
                tool.btnMulti.PerformClick()
                Assert.Equal("72", tool.txtMultiResult.Text)
                tool.TabMain.SelectedTabPage = tool.tabThuasoNT
                tool.txtPrimesInput.Text = "360"
                tool.btnPrimes.PerformClick()
                Assert.Equal("2×2×2×3×3×5", tool.txtPrimesResult.Text)
            End Sub))
    End Sub

    <Theory>
    <InlineData(1, "")>
    <InlineData(97, "97")>
    <InlineData(1024, "2×2×2×2×2×2×2×2×2×2")>
    Public Sub PrimeFactorsOfEdgeValues(ByVal number As Decimal, ByVal factors As String)
        ' 1 has no prime factor, hence the empty string; 97 is prime and stands alone; 1024 = 2¹⁰
        ' repeats 2 ten times.
        Assert.Equal(factors, ThuaSoNguyenTo(number))
    End Sub
End Class
