''' <summary>
''' Draws a random whole number between two bounds the user types, inclusive of both, and shows it
''' in a label. The form opens maximized as an MDI child of frmMain and sets FormChild(9) to 0 when
''' it closes.
''' </summary>
Public Class frmRandom
    ''' <summary>
    ''' One generator serves the form's whole life, so each click draws the next value from the same
    ''' sequence.
    ''' </summary>
    Private GetNumber As New System.Random

    Private Sub frmRandom_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormChild(9) = 0
    End Sub

    Private Sub frmRandom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        lbResult.Text = ""
        Try
            ' Text that is not a whole number makes CInt throw, which the Catch reports.
            Dim low As Integer = CInt(txtFrom.Text)
            ' To at Integer.MaxValue also ends in the Catch, because high + 1 overflows.
            Dim high As Integer = CInt(txtTo.Text)
            ' Equal bounds pass this test: From 5 and To 5 call Next(5, 6), which can only give 5.
            If low > high Then
                MsgBox("Please check your input again!", vbCritical, "Error")
            Else
                ' The upper bound of Random.Next is exclusive, so To itself can be drawn.
                lbResult.Text = "Random number: " & GetNumber.Next(low, high + 1)
            End If
        Catch
            MsgBox("Please check your input again!", vbCritical, "Error")
        End Try
    End Sub
End Class
