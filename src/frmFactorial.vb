' Computes the factorial of a whole number from 0 to 50000 typed into txtFac, using BigInteger,
' and shows every decimal digit in lbResult. While it multiplies, it fills the main form's
' progress bar. The other handlers copy, cut, save and restyle that result text, and a TextChanged
' handler keeps the digit-count caption current. The form opens maximized inside frmMain.
Imports System.Numerics
Public Class frmFactorial
    Dim Num As Long
    Dim i As BigInteger
    Dim product As BigInteger
    Dim stepValue As Double
    Private FontDialogFormat As New FontDialog
    Private Sub btnFac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFac.Click
        lbResult.Text = ""
        If IsNumeric(txtFac.Text) = True Then
            ' IsNumeric has already passed, so the text is converted to a number here; the range
            ' is inclusive at both ends.
            If txtFac.Text <= 50000 And txtFac.Text >= 0 Then
                Num = CLng(txtFac.Text)
                ' Each multiplication adds this share of the bar width, so the bar is full after
                ' Num steps; a width of 500 and Num 250 gives steps of 2. For 0 the Double
                ' division gives Infinity, but the loop below never runs, and product stays 1, so
                ' 0! = 1.
                stepValue = frmMain.prcsTool.Width / Num
                product = 1
                ' The button is off while the loop runs, so a click during DoEvents cannot start it
                ' again on the same fields.
                btnFac.Enabled = False
                For i = 1 To Num
                    product *= i
                    frmMain.prcsTool.EditValue += stepValue
                    ' Lets the bar repaint and the window respond during long runs.
                    Application.DoEvents()
                Next i
                btnFac.Enabled = True
                Application.DoEvents()

                ' Setting the text raises lbResult_TextChanged, which updates the digit count.
                lbResult.Text = product.ToString
                ' Empties the bar for the next run.
                frmMain.prcsTool.EditValue = 0
            Else
                ' Reached only when out of range, so anything not negative is above 50000.
                If txtFac.Text < 0 Then
                    MsgBox("Sorry! Can't calculate the negative number!", MsgBoxStyle.Critical, "Error")
                Else
                    MsgBox("The number you have entered is too big to calculate!", MsgBoxStyle.Critical, "Error")
                End If

            End If
        Else : MsgBox("Please check your input again!", MsgBoxStyle.Critical, "Error")
        End If
        Application.DoEvents()

    End Sub


    Private Sub frmFactorial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Resets entry 8 of the shared FormChild array when this form closes.
        FormChild(8) = 0
    End Sub

    Private Sub frmFactorial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        SaveFile(lbResult)
    End Sub

    Private Sub mncontextCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mncontextCopy.Click
        lbResult.Copy()
    End Sub


    Private Sub mncontextSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mncontextSelectAll.Click
        lbResult.SelectAll()
    End Sub

    Private Sub lbResult_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbResult.TextChanged
        ' The result is never negative, so its length is the digit count.
        lbDigit.Caption = "Digits: " & lbResult.TextLength
    End Sub

    Private Sub btnCut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCut.ItemClick
        lbResult.SelectAll()
        lbResult.Cut()
        ' Cut has already moved the text to the clipboard.
        lbResult.Text = ""
    End Sub

    Private Sub btnCopy_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopy.ItemClick
        lbResult.SelectAll()
        lbResult.Copy()
        lbResult.DeselectAll()
    End Sub

    Private Sub btnText_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnText.EditValueChanged
        lbResult.SelectAll()
        lbResult.ForeColor = btnText.EditValue
        lbResult.DeselectAll()
    End Sub

    Private Sub btnBack_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.EditValueChanged
        On Error Resume Next
        lbResult.BackColor = btnBack.EditValue
    End Sub

    Private Sub btnFont_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFont.ItemClick
        On Error Resume Next
        ' The font changes only when the dialog returns OK.
        If FontDialogFormat.ShowDialog() = DialogResult.OK Then lbResult.Font = FontDialogFormat.Font
    End Sub
End Class
