''' <summary>
''' Solves linear systems of two equations in two unknowns, or three in three, by Cramer's rule,
''' with coefficients typed into text boxes and the answer written to a label. Each Solve handler
''' parses every box as Double and gets the coefficient determinant from modMath. When that
''' determinant is zero, the handler reports that there is no unique solution. Otherwise each
''' unknown is the determinant with that unknown's column swapped for the constants, divided by the
''' coefficient determinant. A box that cannot be parsed ends in an error message box.
''' </summary>
Public Class frmSysofEquations

    Private Sub frmSysofEquations_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormChild(2) = 0
    End Sub

    Private Sub frmSysofEquations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Cramer's rule for a1x + b1y = c1, a2x + b2y = c2: x = Dx / D, y = Dy / D when D is not 0.
    ''' </summary>
    Private Sub btnSolve2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSolve2.Click
        ' The label is cleared first, so a failed parse leaves no earlier answer on screen.
        lbResult2.Text = ""
        Try
            ' CDbl reads numbers in the current culture's format, so the decimal separator the
            ' user must type follows the system settings.
            Dim a1 As Double = CDbl(txt2a1.Text), b1 As Double = CDbl(txt2b1.Text), c1 As Double = CDbl(txt2c1.Text)
            Dim a2 As Double = CDbl(txt2a2.Text), b2 As Double = CDbl(txt2b2.Text), c2 As Double = CDbl(txt2c2.Text)
            Dim D As Double = modMath.DinhThuc2(a1, b1, a2, b2)
            If D = 0 Then
                lbResult2.Text = "This system has no unique solution"
            Else
                ' For x, the constants c1 and c2 take the place of the a column; for y, they take
                ' the place of the b column.
                lbResult2.Text = "x = " & modMath.DinhThuc2(c1, b1, c2, b2) / D & "  ,  y = " & modMath.DinhThuc2(a1, c1, a2, c2) / D
            End If
        Catch
            MsgBox("Please check your input again!", vbCritical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Cramer's rule for three equations ax + by + cz = d: each unknown is its determinant over D.
    ''' </summary>
    Private Sub btnSolve3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSolve3.Click
        ' The label is cleared first for the same reason as in the two-equation solver: an error
        ' must not leave an old answer showing.
        lbResult3.Text = ""
        Try
            Dim a1 As Double = CDbl(txt3a1.Text), b1 As Double = CDbl(txt3b1.Text), c1 As Double = CDbl(txt3c1.Text), d1 As Double = CDbl(txt3d1.Text)
            Dim a2 As Double = CDbl(txt3a2.Text), b2 As Double = CDbl(txt3b2.Text), c2 As Double = CDbl(txt3c2.Text), d2 As Double = CDbl(txt3d2.Text)
            Dim a3 As Double = CDbl(txt3a3.Text), b3 As Double = CDbl(txt3b3.Text), c3 As Double = CDbl(txt3c3.Text), d3 As Double = CDbl(txt3d3.Text)
            Dim D As Double = modMath.DinhThuc3(a1, b1, c1, a2, b2, c2, a3, b3, c3)
            If D = 0 Then
                lbResult3.Text = "This system has no unique solution"
            Else
                ' d1, d2 and d3 replace the a, b and c columns in turn, giving x, y and z.
                lbResult3.Text = "x = " & modMath.DinhThuc3(d1, b1, c1, d2, b2, c2, d3, b3, c3) / D & _
                    "  ,  y = " & modMath.DinhThuc3(a1, d1, c1, a2, d2, c2, a3, d3, c3) / D & _
                    "  ,  z = " & modMath.DinhThuc3(a1, b1, d1, a2, b2, d2, a3, b3, d3) / D
            End If
        Catch
            MsgBox("Please check your input again!", vbCritical, "Error")
        End Try
    End Sub
End Class
