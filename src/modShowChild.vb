''' <summary>
''' Opens tool windows from the main form. ShowChild hides the main form's side menu, brings the
''' main form forward, sets the FormChild slot matching the form's caption to 1, and shows the form;
''' unmatched captions set no slot. FindChild runs case-insensitive InStr searches on the quick-tool
''' box, and joining two results as text acts as an or, since "00" compares equal to 0 but "05" does
''' not. The first hit in a fixed order clears the box and goes through ShowChild; no hit gives a
''' message. The searchstring numbering is independent of FormChild's.
''' </summary>
Module modShowChild
    Public FormChildCounter As Decimal = 10
    Public FormChild(FormChildCounter) As Long '0: ko co- 1: co
    Private searchstring(FormChildCounter) As Object

    Public Sub ShowChild(ByVal FormName As Form)
        frmMain.NavBarTools.Hide()
        frmMain.Show()
        frmMain.Focus()
        Select Case FormName.Text
            Case "Solving Equation"
                FormChild(1) = 1
            Case "Solving System of Equations"
                FormChild(2) = 1
            Case "Calculate π using Probability"
                FormChild(3) = 1
            Case "Fibonacci Number"
                FormChild(4) = 1
            Case "Base Number System"
                FormChild(5) = 1
            Case "Other Tools"
                FormChild(6) = 1
            Case "Calculate It Quickly"
                FormChild(7) = 1
            Case "Factorial"
                FormChild(8) = 1
            Case "Random Number Generator"
                FormChild(9) = 1
            Case "Fermat Number"
                FormChild(10) = 1
        End Select
        ' Shown once flagged, so that the clock's tick during a dialog that the tool's Load opens
        ' does not bring the side menu back over it.
        FormName.Show()
    End Sub
    Public Sub FindChild()
        searchstring(1) = InStr(frmMain.txtToolQuick.EditValue, "sys", CompareMethod.Text) & InStr(frmMain.txtToolQuick.EditValue, "set", CompareMethod.Text)
        searchstring(2) = InStr(frmMain.txtToolQuick.EditValue, "equa", CompareMethod.Text)
        searchstring(3) = InStr(frmMain.txtToolQuick.EditValue, "PI", CompareMethod.Text)
        searchstring(4) = InStr(frmMain.txtToolQuick.EditValue, "fibona", CompareMethod.Text)
        searchstring(5) = InStr(frmMain.txtToolQuick.EditValue, "base", CompareMethod.Text)
        searchstring(6) = InStr(frmMain.txtToolQuick.EditValue, "tool", CompareMethod.Text) & InStr(frmMain.txtToolQuick.EditValue, "other", CompareMethod.Text)
        searchstring(7) = InStr(frmMain.txtToolQuick.EditValue, "calc", CompareMethod.Text) & InStr(frmMain.txtToolQuick.EditValue, "quiz", CompareMethod.Text)
        searchstring(8) = InStr(frmMain.txtToolQuick.EditValue, "facto", CompareMethod.Text)
        searchstring(9) = InStr(frmMain.txtToolQuick.EditValue, "random", CompareMethod.Text) & InStr(frmMain.txtToolQuick.EditValue, "generator", CompareMethod.Text)
        searchstring(10) = InStr(frmMain.txtToolQuick.EditValue, "fermat", CompareMethod.Text)
        ' Checked first because a systems query usually also contains "equa". "sys" or "set"
        ' without "equa" goes on to the other tools, as "Base Number System" does.
        If searchstring(1) <> 0 And searchstring(2) <> 0 Then
            frmMain.txtToolQuick.EditValue = ""
            ShowChild(frmSysofEquations)
        Else
            If searchstring(2) <> 0 Then
                frmMain.txtToolQuick.EditValue = ""
                ShowChild(frmSolvingEquation)
            Else
                If searchstring(3) <> 0 Then
                    frmMain.txtToolQuick.EditValue = ""
                    ShowChild(frmPI)
                Else
                    If searchstring(5) <> 0 Then
                        frmMain.txtToolQuick.EditValue = ""
                        ShowChild(frmBase)
                    Else
                        If searchstring(4) <> 0 Then
                            frmMain.txtToolQuick.EditValue = ""
                            ShowChild(frmFibonacci)
                        Else
                            If searchstring(6) <> 0 Then
                                frmMain.txtToolQuick.EditValue = ""
                                ShowChild(frmOtherTools)
                            Else
                                If searchstring(7) <> 0 Then
                                    frmMain.txtToolQuick.EditValue = ""
                                    ShowChild(frmCalcIt)
                                Else
                                    If searchstring(8) <> 0 Then
                                        frmMain.txtToolQuick.EditValue = ""
                                        ShowChild(frmFactorial)
                                    Else
                                        If searchstring(9) <> 0 Then
                                            frmMain.txtToolQuick.EditValue = ""
                                            ShowChild(frmRandom)
                                        Else
                                            If searchstring(10) <> 0 Then
                                                frmMain.txtToolQuick.EditValue = ""
                                                ShowChild(frmFermat)
                                            Else
                                                MsgBox("Sorry! We don't understand what you mean!", MsgBoxStyle.Exclamation, "Error")
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Module
