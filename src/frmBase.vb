Public Class frmBase

    Private Sub frmBase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormChild(5) = 0
    End Sub

    Private Sub frmBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized
        ' The number is read in base 10 until another base is chosen.
        cboBase.SelectedIndex = 2
    End Sub

    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click
        txtBase2.Text = ""
        txtBase8.Text = ""
        txtBase10.Text = ""
        txtBase16.Text = ""
        Try
            ' A digit the chosen base does not have, or an empty box, throws and lands in the Catch.
            Dim number As Long = Convert.ToInt64(txtNumber.Text, CInt(cboBase.Text))
            txtBase2.Text = Convert.ToString(number, 2)
            txtBase8.Text = Convert.ToString(number, 8)
            txtBase10.Text = Convert.ToString(number, 10)
            txtBase16.Text = Convert.ToString(number, 16).ToUpper()
        Catch
            MsgBox("Please check your input again!", vbCritical, "Error")
        End Try
    End Sub
End Class
