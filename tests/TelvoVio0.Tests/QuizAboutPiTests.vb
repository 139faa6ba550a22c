Imports System.Text.RegularExpressions

''' <summary>
''' Covers the quiz levels, the about box, the website button and the π estimate. Dialogs that the
''' code under test shows are answered from WhenShown callbacks, which read them and click OK so the
''' tool can go on. The website test puts a script named xdg-open on PATH and waits for the file it
''' writes.
''' </summary>
Public Class QuizAboutPiTests
    <Theory>
    <InlineData("radEasy", 11, 98)>
    <InlineData("radMedium", 101, 998)>
    <InlineData("radHard", 1001, 9998)>
    Public Sub QuizQuestionsFollowTheLevelChosenFirst(ByVal choice As String, ByVal low As Integer, ByVal high As Integer)
        UI.Run(Sub()
                   Dim dialog = Forms.frmCalcIt_tools
                   WhenShown(dialog, Sub()
                                         ' Controls(choice) finds the radio button by the Name
                                         ' that the row gives.
                                         DirectCast(dialog.ClientPanel.Controls(choice), RadioButton).Checked = True
                                         dialog.btnOK.PerformClick()
                                     End Sub)
                   WithTool(Of frmCalcIt)("Calculate It Quickly",
                       Sub(quiz)
                           ' The level dialog is already closed by the time the quiz is handed
                           ' over.
                           Assert.False(dialog.Visible)
                           ' The question must read exactly like "Question:  12 + 34 = ?", with
                           ' two spaces after the colon.
                           Dim question = Regex.Match(quiz.lbQuestion.Text, "^Question:  (\d+) \+ (\d+) = \?$")
                           Assert.True(question.Success, quiz.lbQuestion.Text)
                           For Each operand In {question.Groups(1).Value, question.Groups(2).Value}
                               ' Both operands must lie within the row's inclusive bounds, for the
                               ' easy level 11 to 98.
                               Assert.InRange(CInt(operand), low, high)
                           Next
                           ' The hint writes the sum into the answer box.
                           quiz.btnHint.PerformClick()
                           Assert.Equal(CInt(question.Groups(1).Value) + CInt(question.Groups(2).Value), CInt(quiz.txtResult.Text))
                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTitleAndVersion()
        UI.Run(Sub()
                   Dim about = Forms.frmAbout
                   Dim shown As String = Nothing
                   WhenShown(about, Sub()
                                        shown = about.lbTitle.Text & " | " & about.lbVersion.Text
                                        about.btnOK.PerformClick()
                                    End Sub)
                   Click(Main().RibbonControl, "About Us")
                   Dim info = Global.TelvoVio._0.My.MyProject.Application.Info
                   ' lbVersion is expected to hold "Version: " followed by the assembly's version.
                   Assert.Equal(info.Title & " | Version: " & info.Version.ToString(), shown)
                   Assert.False(about.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub VisitOurWebsiteHandsTheSiteToTheBrowser()
        ' A browser first on PATH that writes down the address it is given.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim opened = IO.Path.Combine(folder, "opened")
        ' The script writes to a .part file and then renames it, so the polling below never reads
        ' a half-written address.
        IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > '" & opened & ".part' && mv '" & opened & ".part' '" & opened & "'" & vbLf)
        ' Without the execute bit, the PATH lookup would skip the script.
        System.Diagnostics.Process.Start("chmod", "+x " & IO.Path.Combine(folder, "xdg-open")).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first on PATH, so the script is found before any installed xdg-open. On
        ' Unix, the program's Process.Start passes the address to xdg-open by name.
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            UI.Run(Sub() Click(Main().RibbonControl, "Visit our Website!"))
            ' The script runs in its own process and the click does not wait for it, so the file
            ' is polled for up to 10 seconds.
            Dim until = DateTime.Now.AddSeconds(10)
            While Not IO.File.Exists(opened) AndAlso DateTime.Now < until
                Threading.Thread.Sleep(50)
            End While
            ' Trim removes the newline that echo adds.
            Assert.Equal("http://www.sample-site.example", IO.File.ReadAllText(opened).Trim())
        Finally
            ' PATH is restored and the folder removed even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub PiEstimateComesFromTheDraws()
        UI.Run(Sub() WithTool(Of frmPI)("Calculate π using Probability",
            Sub(tool)
                For i = 1 To 3000
                    tool.btnXacsuat.PerformClick()
                    Dim x = CDbl(tool.txtX.Text), y = CDbl(tool.txtY.Text)
                    ' The test counts a draw as acute when x² + y² > 1. For example, x = 0.6 and y
                    ' = 0.9 give 1.17, which is acute, while x = y = 0.5 gives 0.5, which is not.
                    Dim acute = x * x + y * y > 1
                    Assert.Equal(If(acute, "We can make an acute triangle from x, y and 1", "We cannot make an acute triangle from x, y and 1"), tool.lbResult.Text)
                Next
                Assert.True(tool.picResult.Visible)
                ' Strips the "π ≈ " prefix; after 3000 draws, the estimate need only fall between
                ' 3.0 and 3.3.
                Assert.InRange(CDbl(tool.lbPI.Text.Substring("π ≈ ".Length)), 3.0, 3.3)
            End Sub))
    End Sub
End Class
