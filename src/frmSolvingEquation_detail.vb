''' <summary>
''' Solves the quadratic a·x² + b·x + c = 0 using the coefficients typed into the text boxes of
''' frmSolvingEquation, filling the labels when this form loads. The discriminant picks one of three
''' outcomes: no real root, one root, or two roots. Any conversion or a = 0 failure closes this form
''' and returns focus to the input form with an error message.
''' </summary>
Public Class frmSolvingEquation_detail

    Private Sub frmSolvingEquation_detail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Đặt lại các giá trị
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        ' Label5 stays hidden unless the two-root branch below shows it.
        Label5.Visible = False


        'phần tính toán
        Try
            ' With a = 0 the Double divisions below give NaN or Infinity instead of throwing, so
            ' that case is sent to the Catch here.
            If CDbl(frmSolvingEquation.txtBac2a.Text) = 0 Then Throw New DivideByZeroException()
            'hiện thị giá trị delta
            Label1.Text = "Δ = " & ((frmSolvingEquation.txtBac2b.Text) ^ 2 - 4 * (frmSolvingEquation.txtBac2a.Text) * (frmSolvingEquation.txtBac2c.Text))

            'xét giá trị delta
            If ((frmSolvingEquation.txtBac2b.Text) ^ 2 - 4 * (frmSolvingEquation.txtBac2a.Text) * (frmSolvingEquation.txtBac2c.Text)) < 0 Then
                Label2.Text = "Because Δ < 0, this equation has no real root."
            ElseIf ((frmSolvingEquation.txtBac2b.Text) ^ 2 - 4 * (frmSolvingEquation.txtBac2a.Text) * (frmSolvingEquation.txtBac2c.Text)) = 0 Then
                Label2.Text = "Because Δ = 0, this equation has one real root."
                ' Example: a=1, b=2, c=1 gives Δ = 4 − 4 = 0, so x = −2 / 2 = −1.
                Label3.Text = "x  =  " & -(frmSolvingEquation.txtBac2b.Text) / (2 * (frmSolvingEquation.txtBac2a.Text))
            Else
                Label5.Visible = True
                Label2.Text = "Because Δ > 0, this equation has two real root:"
                ' Example: a=1, b=−3, c=2 gives Δ = 1, so this root is (3 + 1) / 2 = 2 and the
                ' next is (3 − 1) / 2 = 1.
                Label3.Text = "x  =  " & ((-(frmSolvingEquation.txtBac2b.Text)) + Math.Sqrt(((frmSolvingEquation.txtBac2b.Text) ^ 2 - 4 * (frmSolvingEquation.txtBac2a.Text) * (frmSolvingEquation.txtBac2c.Text)))) / (2 * (frmSolvingEquation.txtBac2a.Text))
                Label4.Text = "x  =  " & ((-(frmSolvingEquation.txtBac2b.Text)) - Math.Sqrt(((frmSolvingEquation.txtBac2b.Text) ^ 2 - 4 * (frmSolvingEquation.txtBac2a.Text) * (frmSolvingEquation.txtBac2c.Text)))) / (2 * (frmSolvingEquation.txtBac2a.Text))
            End If
        Catch
            ' Text that cannot be converted to a number throws during the arithmetic and also ends
            ' up here.
            Me.Close()
            frmSolvingEquation.Focus()
            MsgBox("Please check your input again!", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        ' Focus goes back to the input form before this form closes.
        frmSolvingEquation.Focus()
        Me.Close()
    End Sub
End Class
