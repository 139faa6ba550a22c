' Computes the Fermat number 2^(2^n)+1 for a whole number n typed by the user, using BigInteger,
' and shows the decimal result in a text box. A label shows the result's length each time the text
' changes. The remaining handlers copy, cut or save that result and change its colors and font.
' The form opens maximized inside frmMain and clears slot 10 of the shared FormChild array when it
' closes.
Imports System.Numerics

Public Class frmFermat
    Dim n As Long

    '---------------------------Form Show------------------------------------

    Private Sub frmFermat_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears this form's slot on close.
        FormChild(10) = 0
    End Sub

    Private Sub frmFermat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnFer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFer.Click
        txtResult.Text = ""
        If IsNumeric(txtFer.Text) Then
            ' CDbl is used so fractional negatives such as -0.5 are rejected too.
            If CDbl(txtFer.Text) < 0 Then
                MsgBox("Sorry! Can't calculate the negative number!", vbCritical, "Error")
                Exit Sub
            End If
            Try
                ' CLng rounds fractional input to a whole number, so 2.7 becomes 3.
                n = CLng(txtFer.Text)
                ' Evaluated inside out: for n = 2, 2^2 = 4, 2^4 = 16, plus 1 gives 17. Once n
                ' reaches 31, 2^n no longer fits CInt, and the exception goes to the Catch below.
                txtResult.Text = BigInteger.Add(BigInteger.Pow(2, CInt(BigInteger.Pow(2, CInt(n)))), 1).ToString
                ' Lets the form handle pending messages once the long result is set.
                Application.DoEvents()
            Catch
                MsgBox("Error! Maybe your input is too big to calculate.", vbCritical, "Error")
            End Try
        Else
            MsgBox("Please check your input!", vbCritical, "Error")
        End If
    End Sub

    '------------------------------Save File-----------------------------------------

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        'SaveFile, modSavefile.vb
        SaveFile(txtResult)
    End Sub

    '--------------------------Set Context Menu's Items--------------------------------

    Private Sub mncontextCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mncontextCopy.Click
        txtResult.Copy()
    End Sub

    Private Sub mncontextSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mncontextSelectAll.Click
        txtResult.SelectAll()
    End Sub

    '-----------------------Calculate The Digit--------------------------------------------

    Private Sub txtResult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult.TextChanged
        ' The result holds only digits with no sign, so its character count equals its digit
        ' count.
        lbDigit.Caption = "Digits: " & txtResult.TextLength
    End Sub

    '-------------------------------Cut,Copy Code--------------------------------------------

    Private Sub btnCut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCut.ItemClick
        txtResult.SelectAll()
        txtResult.Cut()
        ' Sets the text to empty after the cut.
        txtResult.Text = ""
    End Sub

    Private Sub btnCopy_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopy.ItemClick
        txtResult.SelectAll()
        txtResult.Copy()
        txtResult.DeselectAll()
    End Sub

    '-------------------------------Change Color-----------------------------------------

    Private Sub btnText_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnText.EditValueChanged
        txtResult.SelectAll()
        ' EditValue comes in as Object and is converted to a Color implicitly.
        txtResult.ForeColor = btnText.EditValue
        txtResult.DeselectAll()
    End Sub

    Private Sub btnBack_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.EditValueChanged
        On Error Resume Next
        ' On Error Resume Next means a value that can't become a Color leaves the background as it
        ' was.
        txtResult.BackColor = btnBack.EditValue
    End Sub

    ''' <summary>
    ''' One dialog is kept for the life of the form, so it reopens showing the last font chosen.
    ''' </summary>
    Dim FontDialogFormat As New FontDialog
    Private Sub btnFont_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFont.ItemClick
        On Error Resume Next
        ' Only OK applies the chosen font; Cancel keeps the result's font.
        If FontDialogFormat.ShowDialog() = DialogResult.OK Then txtResult.Font = FontDialogFormat.Font
    End Sub
End Class
