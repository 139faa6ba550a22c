''' <summary>
''' An MDI child form whose three buttons each pass text-box input to a module function (UCLNBIG3,
''' BCNNBIG3 or ThuaSoNguyenTo) and write the result to a text box, turning any exception into a
''' generic error box. Loading docks it inside frmMain maximized, and closing sets FormChild(6) back
''' to 0.
''' </summary>
Public Class frmOtherTools

    Private Sub btnDivisor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivisor.Click
        Try
            ' Each Text is converted to a number for the comparison, so blank or non-numeric input
            ' throws and reaches the Catch; And checks all three operands rather than stopping at
            ' the first false one.
            If txtDivisor1.Text > 0 And txtDivisor2.Text > 0 And txtDivisor3.Text > 0 Then
                txtDiviResult.Text = UCLNBIG3(txtDivisor1.Text, txtDivisor2.Text, txtDivisor3.Text).ToString
                Application.DoEvents()
            Else : MsgBox("Please enter a positive number!", MsgBoxStyle.Critical, "Error")
            End If
        Catch : MsgBox("Please check your input again!", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try

    End Sub

    Private Sub frmOtherTools_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormChild(6) = 0
    End Sub

    Private Sub frmOtherTools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMulti.Click
        Try
            ' Same checks as the divisor tab: for example, "0" shows the positive-number message,
            ' while "abc" shows the check-input message.
            If txtMulti1.Text > 0 And txtMulti2.Text > 0 And txtMulti3.Text > 0 Then
                txtMultiResult.Text = BCNNBIG3(txtMulti1.Text, txtMulti2.Text, txtMulti3.Text).ToString
                Application.DoEvents()
            Else : MsgBox("Please enter a positive number!", MsgBoxStyle.Critical, "Error")
            End If
        Catch : MsgBox("Please check your input again!", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
    End Sub

    Private Sub btnPrimes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimes.Click
        Try
            ' Unlike the other tabs, nothing is checked for positivity first; any exception from
            ' ThuaSoNguyenTo shows the generic message. The button is off until the Finally, so a
            ' click during its DoEvents cannot reset the shared fields that it works on.
            btnPrimes.Enabled = False
            txtPrimesResult.Text = ThuaSoNguyenTo(txtPrimesInput.Text)
        Catch
            MsgBox("Please check your input again!", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Finally
            ' Finally also runs after the Exit Sub in the Catch, so the button is re-enabled on
            ' every path.
            btnPrimes.Enabled = True
        End Try
    End Sub
End Class
