Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one thread, as the program runs on its one UI thread: the program's default
''' form instances and WinForms controls belong to the thread that made them.
''' </summary>
Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item In work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(ByVal test As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             test()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The program's default form instances on the UI thread, as its code names them.</summary>
    Public ReadOnly Property Forms As Global.TelvoVio._0.My.MyProject.MyForms
        Get
            Return Global.TelvoVio._0.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The main window, shown as at the start.</summary>
    Public Function Main() As frmMain
        If Not Forms.frmMain.Visible Then Forms.frmMain.Show()
        Return Forms.frmMain
    End Function

    ''' <summary>Opens a tool from its ribbon button, as the program does, runs the test on it, then closes it.</summary>
    Public Sub WithTool(Of T As Form)(ByVal caption As String, ByVal test As Action(Of T))
        Click(Main().RibbonControl, caption)
        Dim tool = DirectCast(Main().MdiChildren.Single(), T)
        Try
            test(tool)
        Finally
            tool.Close()
        End Try
    End Sub

    ''' <summary>The first control of type T below root whose text is the one given.</summary>
    Public Function Find(Of T As Control)(ByVal root As Control, ByVal text As String) As T
        For Each child As Control In root.Controls
            If TypeOf child Is T AndAlso child.Text = text Then Return DirectCast(child, T)
            Dim found = Find(Of T)(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks the button showing that text below root, first selecting the tab that holds it.</summary>
    Public Sub Click(ByVal root As Control, ByVal text As String)
        Dim button = Find(Of Button)(root, text)
        Assert.True(button IsNot Nothing, "no button " & text)
        Dim tab = TryCast(button.Parent, Control)
        While tab IsNot Nothing AndAlso TypeOf tab IsNot TabPage
            tab = tab.Parent
        End While
        If tab IsNot Nothing Then DirectCast(tab.Parent, TabControl).SelectedTab = DirectCast(tab, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>Clicks the link showing that text below root.</summary>
    Public Sub ClickLink(ByVal root As Control, ByVal text As String)
        Dim label = Find(Of LinkLabel)(root, text)
        Assert.True(label IsNot Nothing, "no link " & text)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
    End Sub

    ''' <summary>Lets the message loop run, so that timers tick, for the time given.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs the action, closing each message box that it shows; returns their texts.</summary>
    Public Function Messages(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    Private ReadOnly answers As New Dictionary(Of Form, Action)

    ''' <summary>The next time the dialog is shown, runs answer inside its modal loop; a later call replaces an answer not yet given.</summary>
    Public Sub WhenShown(ByVal dialog As Form, ByVal answer As Action)
        If Not answers.ContainsKey(dialog) Then
            AddHandler dialog.VisibleChanged, Sub()
                                                  Dim pending = answers(dialog)
                                                  If Not dialog.Visible OrElse pending Is Nothing Then Return
                                                  answers(dialog) = Nothing
                                                  dialog.BeginInvoke(pending)
                                              End Sub
        End If
        answers(dialog) = answer
    End Sub
End Module
