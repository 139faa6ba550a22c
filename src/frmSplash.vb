Public NotInheritable Class frmSplash
    Dim screenSize As Size
    ''' <summary>
    ''' Fills the splash labels from the assembly's metadata when the form loads.
    ''' </summary>
    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' App name
        If My.Application.Info.Title <> "" Then
            lbApp.Text = My.Application.Info.Title
        Else
            ' Falls back to the assembly name when no title is set.
            lbApp.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' The label's design-time text is the format template, e.g. "Version {0}.{1}" with version
        ' 2.5 gives "Version 2.5"; build and revision are left out.
        lbVersion.Text = System.String.Format(lbVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        ' Copyright
        lbCopyright.Text = My.Application.Info.Copyright
    End Sub
End Class
