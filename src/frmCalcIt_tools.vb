Public Class frmCalcIt_tools

    ''' <summary>
    ''' Sets the level of the quiz being loaded: 0 two-digit, 1 three-digit, 2 four-digit numbers.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If radHard.Checked Then
            My.Forms.frmCalcIt.calcDifficulty = 2
        ElseIf radMedium.Checked Then
            My.Forms.frmCalcIt.calcDifficulty = 1
        Else
            My.Forms.frmCalcIt.calcDifficulty = 0
        End If
        Me.Close()
    End Sub
End Class
