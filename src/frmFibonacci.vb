Imports DevExpress.XtraBars
Imports System.Numerics

Public Class frmFibonacci
    ' Khai bao cac bien goi cac so Fibonacci
    Dim f(100000) As BigInteger
    Dim i As BigInteger
    Dim n As BigInteger
    '-------------------------------------------------------------
    ' Khai bao bien chuyen mau ky tu (FontDialog: hop thoai chon phong chu)
    Dim FontDialogFormat As New FontDialog
    '-------------------------------------------------------------

    Private Sub frmFibonacci_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Bien quy dinh Menu Child duoc phep thuc hien
        FormChild(4) = 0
    End Sub

    Private Sub frmFibonacci_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Dua form nay thuoc quan ly cua Form Cha
        Me.MdiParent = frmMain

        'Phong to form hien tai
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub btnFib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFib.Click
        'Xoa cac gia tri da nhap truoc do
        lbFibResult.Text = ""

        Try
            ' f(0), f(1) and i are reset on every click, so each lookup starts the sequence over.
            i = 1
            f(0) = 0
            f(1) = 1
            If txtFib.Text <> "" Then
                ' Non-numeric text raises here, and an index above 100000 overruns f inside the
                ' loop; both fall into the Catch.
                n = txtFib.Text
                'Thiet lap gia tri khoi tao
                frmMain.prcsTool.EditValue = 0
                If n > 2 Then
                    ' Off until the Finally, so a click during DoEvents cannot reset i, n and f.
                    btnFib.Enabled = False
                    ' Only reached with n > 2, so i counts up from 2 and meets n exactly.
                    Do
                        i = i + 1
                        f(i) = f(i - 1) + f(i - 2)
                        ' Each step adds Width / n, so the bar nears full at the end: width 200, n
                        ' 10 gives 20 per step, 180 after nine steps.
                        frmMain.prcsTool.EditValue += frmMain.prcsTool.Width / txtFib.Text
                        ' Keeps the window painting and the progress bar moving during long runs.
                        Application.DoEvents()
                    Loop Until i = n
                    lbFibResult.Text = f(i).ToString
                ElseIf n = 2 Then
                    lbFibResult.Text = 1
                ElseIf n = 1 Then
                    lbFibResult.Text = 1
                ElseIf n = 0 Then
                    lbFibResult.Text = 0
                Else
                    'Thong bao loi
                    MsgBox("Sorry! Can't calculate the negative number!", MsgBoxStyle.Critical, "Error")
                End If
            End If
        Catch
            'Thong bao loi
            MsgBox("Please check your input again!", MsgBoxStyle.Critical, "Error")
        Finally
            ' Runs on success and on error, so the bar never stays part-filled.
            frmMain.prcsTool.EditValue = 0
            btnFib.Enabled = True
        End Try
    End Sub

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        'Goi thu tuc Save file
        SaveFile(lbFibResult)
    End Sub

    Private Sub mncontextCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mncontextCopy.Click
        lbFibResult.Copy()
    End Sub

    Private Sub mncontextSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mncontextSelectAll.Click
        lbFibResult.SelectAll()
    End Sub

    ''' <summary>
    ''' The result holds only digits, so TextLength is the digit count: F(10) = 55 shows "Digits:
    ''' 2".
    ''' </summary>
    Private Sub lbFibResult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbFibResult.TextChanged
        'Hien thi so ky tu cua lbFibResult
        lbDigit.Caption = "Digits: " & lbFibResult.TextLength
    End Sub

    Private Sub btnCut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCut.ItemClick
        'Cat ket qua
        lbFibResult.SelectAll()
        ' Clearing the text below also resets the digit count to 0.
        lbFibResult.Cut()
        'Xoa noi dung lai
        lbFibResult.Text = ""
    End Sub

    Private Sub btnCopy_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopy.ItemClick
        'Copy ket qua
        lbFibResult.SelectAll()
        lbFibResult.Copy()
        lbFibResult.DeselectAll()
    End Sub

    Private Sub btnText_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnText.EditValueChanged
        'Doi mau chu
        lbFibResult.SelectAll()
        lbFibResult.ForeColor = btnText.EditValue
        lbFibResult.DeselectAll()
    End Sub

    ''' <summary>
    ''' A value that cannot become a colour is skipped and the background stays as it was.
    ''' </summary>
    Private Sub btnBack_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.EditValueChanged
        'Loi gioi han
        On Error Resume Next
        'Doi mau nen
        lbFibResult.BackColor = btnBack.EditValue
    End Sub

    Private Sub btnFont_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFont.ItemClick
        'Loi gioi han
        On Error Resume Next
        'Doi phong chu
        If FontDialogFormat.ShowDialog() = DialogResult.OK Then lbFibResult.Font = FontDialogFormat.Font
    End Sub

End Class
