''' <summary>
''' Estimates π by random sampling in an MDI child window. Each click draws a point (x, y) in the
''' unit square and tests whether x, y and 1 form an acute triangle. Points that fail lie in the
''' quarter disk x²+y²≤1, which covers π/4 of the square, so four times the failing share
''' approximates π.
''' </summary>
Public Class frmPI
    ''' <summary>
    ''' Running tallies for the life of the form: Xacsuatn counts acute outcomes and Xacsuatm counts
    ''' the rest.
    ''' </summary>
    Dim Xacsuatm, Xacsuatn As Int64

    Private Sub frmPI_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormChild(3) = 0
    End Sub

    Private Sub frmPI_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        MdiParent = frmMain
        WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnXacsuat_Click(sender As System.Object, e As System.EventArgs) Handles btnXacsuat.Click
        lbResult.Text = ""
        lbPI.Text = ""
        picResult.Visible = False
        txtX.Text = Rnd()
        txtY.Text = Rnd()
        ' Since Rnd gives values below 1, the last two tests hold for every draw, so only x²+y²>1
        ' decides; x=0.9, y=0.6 gives 1.17, which is acute.
        If txtX.Text ^ 2 + txtY.Text ^ 2 > 1 And (txtX.Text ^ 2 + 1) > txtY.Text ^ 2 And (txtY.Text ^ 2 + 1) > txtX.Text ^ 2 Then
            lbResult.Text = "We can make an acute triangle from x, y and 1"
            Xacsuatn += 1
            ' The counts never reset, so after 3 misses and 1 hit this shows 4·3/4 = 3.
            lbPI.Text = "π ≈ " & 4 * Xacsuatm / (Xacsuatn + Xacsuatm)
            picResult.Visible = True
            picResult.Image = My.Resources.correct
        Else
            lbResult.Text = "We cannot make an acute triangle from x, y and 1"
            Xacsuatm += 1
            lbPI.Text = "π ≈ " & 4 * Xacsuatm / (Xacsuatn + Xacsuatm)
            picResult.Visible = True
            picResult.Image = My.Resources.fail
        End If

    End Sub

    Private Sub lbAppPI_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbAppPI.LinkClicked
        Process.Start("http://pi-digits.example/")
    End Sub

End Class
