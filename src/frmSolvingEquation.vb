' Solves quadratic and cubic equations from coefficients typed into text boxes, and shows the real
' roots in labels. Each Solve handler calls a modMath solver first, then reads the results it
' leaves in shared module fields (Nghiem, delta, x1, x2, x3, kBac3), so that call must come before
' the fields are read. Load opens the form maximized as an MDI child of frmMain, and closing it
' resets slot 1 of FormChild.
Imports DevExpress.XtraEditors
Public Class frmSolvingEquation
    Private Sub frmSolvingEquation_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormChild(1) = 0 'Set bien = 0 -> chay Form goi bien = 1
    End Sub
    Private Sub frmSolvingEquation_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub btnBac2Solve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBac2Solve.Click
        ' The label is cleared before parsing, so bad input leaves it blank instead of showing the
        ' previous answer.
        lbBac2Nghiem.Text = ""
        Try
            ' CDbl throws on empty or non-numeric text, and the Catch below turns that into one
            ' error box.
            modMath.SolvingQdEquation(CDbl(txtBac2a.Text), CDbl(txtBac2b.Text), CDbl(txtBac2c.Text))
            ' An empty Nghiem means roots were computed; any other text is shown as the answer.
            ' With a = 0 only x1 (-c / b) is a root, whatever delta is.
            Select Case modMath.Nghiem
                Case ""
                    ' Both tests must pass for two roots, so delta = 0 with a nonzero a also shows
                    ' only x1.
                    If modMath.delta <> 0 And CDbl(txtBac2a.Text) <> 0 Then
                        lbBac2Nghiem.Text = "This equation has two real root:  x = " & modMath.x1 & "  or  x = " & modMath.x2
                    Else
                        lbBac2Nghiem.Text = "This equation has one real root:  x = " & modMath.x1
                    End If
                Case Else
                    lbBac2Nghiem.Text = modMath.Nghiem
            End Select
        Catch
            MsgBox("Please check your input again!", vbCritical, "Error")
        End Try
    End Sub
    Private Sub btnBac3Solve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBac3Solve.Click
        lbBac3Nghiem.Text = ""
        lbNumofRoot.Text = ""
        Try
            ' The cubic solver is not called when a is 0.
            If CDbl(txtBac3a.Text) = 0 Then
                MsgBox("Can't solve this equation if a = 0", vbCritical, "Error")
            Else
                'giai phuong trinh bac 3
                modMath.SolvingThEquation(CDbl(txtBac3a.Text), CDbl(txtBac3b.Text), CDbl(txtBac3c.Text), CDbl(txtBac3d.Text))
                'bat dau xu ly
                If modMath.delta > 0 And Math.Abs(modMath.kBac3) <= 1 Then 'phuong trinh bac 3 co 3 nghiem thuc
                    ' Doubles are compared exactly here, so roots that differ only by rounding
                    ' count as distinct.
                    If modMath.x1 <> modMath.x2 And modMath.x2 <> modMath.x3 And modMath.x1 <> modMath.x3 Then
                        lbNumofRoot.Text = "This equation has three real root:"
                        lbBac3Nghiem.Text = "x = " & modMath.x1 & "  or  x = " & modMath.x2 & "  or  x = " & modMath.x3
                    ElseIf modMath.x1 = modMath.x3 Then
                        lbNumofRoot.Text = "This equation has two real root:"
                        lbBac3Nghiem.Text = "x = " & modMath.x1 & "  or  x = " & modMath.x2
                    ElseIf modMath.x1 = modMath.x2 Then
                        lbNumofRoot.Text = "This equation has two real root:"
                        lbBac3Nghiem.Text = "x = " & modMath.x1 & "  or  x = " & modMath.x3
                    Else
                        ' This branch is reached only when x2 and x3 are equal, so x1 and x2 cover
                        ' both distinct values.
                        modMath.x2 = modMath.x3
                        lbNumofRoot.Text = "This equation has two real root:"
                        lbBac3Nghiem.Text = "x = " & modMath.x1 & "  or  x = " & modMath.x2
                    End If
                Else 'chi co 1 nghiem thuc
                    ' This branch covers delta <= 0 or |kBac3| > 1, and shows only x1.
                    lbNumofRoot.Text = "This equation has one real root:"
                    lbBac3Nghiem.Text = "x = " & modMath.x1
                End If
            End If
        Catch
            MsgBox("Please check your input again!", vbCritical, "Error")
        End Try
    End Sub
    Private Sub btnBac2Baigiai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBac2Baigiai.Click
        ' The detail form opens modally, blocking this form until it closes.
        frmSolvingEquation_detail.ShowDialog()
    End Sub
End Class
