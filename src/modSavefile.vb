' Saves a RichTextBox through one shared dialog. A name ending in "txt" is written as plain text;
' any other name goes to SaveFile(path), which writes RTF, so the .doc choice also gets RTF.
' Errors appear in a message box.
Imports DevExpress
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.IO

Module modSavefile
    Public SaveFileDialog As New SaveFileDialog
    Public Sub SaveFile(ByVal RichTxt As System.Windows.Forms.RichTextBox)
        SaveFileDialog.Filter = "Text files (*.txt)|*.txt|Rich Text files (*.rtf)|*.rtf|Microsoft Word 2002-2003 (*.doc)|*.doc"
        SaveFileDialog.AddExtension = False
        If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim FN As String = SaveFileDialog.FileName
            ' Mid is 1-based and the name stays as typed: "notes.txt" gives Mid(FN, 7, 3) = "txt".
            If LCase(Mid(FN, FN.Length - 2, 3)) = "txt" Then
                Try
                    Using Writer = New IO.FileStream(FN, System.IO.FileMode.Create)
                        RichTxt.SaveFile(Writer, System.Windows.Forms.RichTextBoxStreamType.PlainText)
                    End Using
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
                End Try
            Else
                Try
                    RichTxt.SaveFile(FN)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
                End Try
            End If
        End If
    End Sub
End Module
