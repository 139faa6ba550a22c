''' <summary>
''' Reports the primary screen's resolution against a 1024x768 minimum, then lets the user close
''' just this form or end the whole application.
''' </summary>
Public Class frmErrorResolution
    Dim screensize As Size

    Private Sub frmErrorResolution_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        screensize = Screen.PrimaryScreen.Bounds.Size
        lbError.Text = "Your current resolution is " & screensize.Width.ToString() & "x" & screensize.Height.ToString() & ". The least resolution to run thi application is 1024x768."
        lbContinue.Text = "SELVOLIN Mathematical Tools will be closed?"
    End Sub

    Private Sub btnIgnore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIgnore.Click
        ' Closes only this form, so the caller carries on.
        Me.Close()
    End Sub
    ''' <summary>
    ''' The End statement stops the whole program at once.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub
End Class
