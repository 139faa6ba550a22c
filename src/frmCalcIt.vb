''' <summary>
''' Runs an addition quiz inside the main MDI window. On load it shows the settings dialog, then
''' draws two random addends whose size depends on calcDifficulty. Each answer is graded against
''' firstNumber + secondNumber, whether it is submitted by the button or taken when the timer ticks.
''' Grading adds 100 to total, and 100 to score if the answer is right, then draws a new question
''' and restarts the timer. The hint button writes the sum into the answer box at a cost of 100
''' points. sum, score and total are shared by all handlers for the life of the form.
''' </summary>
Public Class frmCalcIt

    ''' <summary>
    ''' Picks the operand range: 0 gives two-digit addends, 1 three-digit and 2 four-digit. Any
    ''' other value leaves the current numbers and question text unchanged.
    ''' </summary>
    Public calcDifficulty As Integer
    Private firstNumber, secondNumber As Long
    ''' <summary>
    ''' score and total move in steps of 100 per question, so the label shows correct answers
    ''' against questions asked, times 100. Hints can push score below zero.
    ''' </summary>
    Private sum, total, score As Long
    ''' <summary>
    ''' One generator is used by every handler, so successive questions come from the same sequence.
    ''' </summary>
    Private GetNumber As New System.Random

    Private Sub frmCalcIt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears slot 7 of FormChild when the form closes.
        FormChild(7) = 0
    End Sub
    Private Sub frmCalcIt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = My.Forms.frmMain
        Me.WindowState = FormWindowState.Maximized

        ' The dialog is modal and opens before the first question is drawn, so a calcDifficulty
        ' value set while it is open decides the first question's range.
        My.Forms.frmCalcIt_tools.ShowDialog()

        On Error Resume Next

        Select Case calcDifficulty
            Case 0
                ' The upper bound of Next is exclusive, so operands run from 11 to 98 and the sum
                ' is at most 196. The same holds for 101 to 998 and 1001 to 9998 below.
                firstNumber = GetNumber.Next(11, 99)
                secondNumber = GetNumber.Next(11, 99)
                lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
            Case 1
                firstNumber = GetNumber.Next(101, 999)
                secondNumber = GetNumber.Next(101, 999)
                lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
            Case 2
                firstNumber = GetNumber.Next(1001, 9999)
                secondNumber = GetNumber.Next(1001, 9999)
                lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
        End Select

    End Sub

    Private Sub btnAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnswer.Click
        ' Stopping the timer while a message box is open keeps a tick from grading the same
        ' question a second time.
        tmTime.Enabled = False
        ' total rises before the input is checked, so blank or non-numeric input still counts as a
        ' question asked.
        total += 100

        On Error Resume Next
        If IsNumeric(txtResult.Text) Then
            sum = firstNumber + secondNumber
            ' The text is converted to a number for the comparison. For 34 + 58, typing 92 adds
            ' 100 to score, so the first question shows "Score: 100 / 100".
            If txtResult.Text = sum Then
                MsgBox("Congratulation!", MsgBoxStyle.Information, "Error")
                score += 100
            Else
                MsgBox("Fail!", MsgBoxStyle.Information, "Error")
            End If
            Select Case calcDifficulty
                Case 0
                    firstNumber = GetNumber.Next(11, 99)
                    secondNumber = GetNumber.Next(11, 99)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 1
                    firstNumber = GetNumber.Next(101, 999)
                    secondNumber = GetNumber.Next(101, 999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 2
                    firstNumber = GetNumber.Next(1001, 9999)
                    secondNumber = GetNumber.Next(1001, 9999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
            End Select
        Else
            MsgBox("Fail!", MsgBoxStyle.Information, "Error")
            Select Case calcDifficulty
                Case 0
                    firstNumber = GetNumber.Next(11, 99)
                    secondNumber = GetNumber.Next(11, 99)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 1
                    firstNumber = GetNumber.Next(101, 999)
                    secondNumber = GetNumber.Next(101, 999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 2
                    firstNumber = GetNumber.Next(1001, 9999)
                    secondNumber = GetNumber.Next(1001, 9999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
            End Select
        End If

        txtResult.Text = ""
        ' Re-enabling the timer restarts the full interval for the new question.
        tmTime.Enabled = True
        lbScore.Text = "Score: " & score & " / " & total

    End Sub

    Private Sub btnHint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHint.Click
        ' Taking a hint and then answering leaves score unchanged (minus 100, then plus 100),
        ' while total still rises by 100.
        sum = firstNumber + secondNumber
        txtResult.Text = sum
        score -= 100
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub tmTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmTime.Tick
        ' Runs when the time limit expires and grades whatever is in the box exactly as btnAnswer
        ' does, so an empty box counts as a fail.
        tmTime.Enabled = False
        total += 100

        On Error Resume Next
        If IsNumeric(txtResult.Text) Then
            sum = firstNumber + secondNumber
            If txtResult.Text = sum Then
                MsgBox("Congratulation!", MsgBoxStyle.Information, "Error")
                score += 100
            Else
                MsgBox("Fail!", MsgBoxStyle.Information, "Error")
            End If
            Select Case calcDifficulty
                Case 0
                    firstNumber = GetNumber.Next(11, 99)
                    secondNumber = GetNumber.Next(11, 99)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 1
                    firstNumber = GetNumber.Next(101, 999)
                    secondNumber = GetNumber.Next(101, 999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 2
                    firstNumber = GetNumber.Next(1001, 9999)
                    secondNumber = GetNumber.Next(1001, 9999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
            End Select
        Else
            MsgBox("Fail!", MsgBoxStyle.Information, "Error")
            Select Case calcDifficulty
                Case 0
                    firstNumber = GetNumber.Next(11, 99)
                    secondNumber = GetNumber.Next(11, 99)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 1
                    firstNumber = GetNumber.Next(101, 999)
                    secondNumber = GetNumber.Next(101, 999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
                Case 2
                    firstNumber = GetNumber.Next(1001, 9999)
                    secondNumber = GetNumber.Next(1001, 9999)
                    lbQuestion.Text = "Question:  " & firstNumber & " + " & secondNumber & " = ?"
            End Select
        End If

        txtResult.Text = ""
        tmTime.Enabled = True
        lbScore.Text = "Score: " & score & " / " & total

    End Sub
End Class
