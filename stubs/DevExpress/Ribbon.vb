' Stand-in for DevExpress.XtraBars.Ribbon: the ribbon form, the ribbon with its pages, the status
' bar and the application menu, built on System.Windows.Forms.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Hidden
    End Enum

    Public Class RibbonForm
        Inherits Form

        Private loaded As Boolean

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar

        ''' <summary>
        ''' Load is raised once, before the form's window is made. Mono would raise it while it maps
        ''' the window, and an MdiParent set in Load then makes the window again: Load is raised a
        ''' second time, or the program hangs when another child is open. A dialog keeps Mono's order
        ''' and gets Load on each ShowDialog: closed in Load before its window were made, it would
        ''' be disposed, and ShowDialog would fail on it.
        ''' </summary>
        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            If value AndAlso Not loaded AndAlso Not IsHandleCreated AndAlso Not Modal Then OnLoad(EventArgs.Empty)
            MyBase.SetVisibleCore(value)
        End Sub

        ''' <summary>
        ''' A form keeps the sizes that its designer gives: Mono's scaling to its own font size
        ''' shrinks the controls in the designers' table cells to a few pixels.
        ''' </summary>
        Protected Overrides ReadOnly Property ScaleChildren As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If loaded AndAlso Not Modal Then Return
            loaded = True
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class RibbonPage
        Inherits Component

        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
        Public Property Image As Image
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Name As String
        Public Property Text As String
        Public Property AllowTextClipping As Boolean
        Public Property ShowCaptionButton As Boolean
    End Class

    ''' <summary>
    ''' Docks at the top. Shows the application button and caption when it has an application menu or
    ''' no pages, then one tab a page, each page's groups holding their item links as buttons.
    ''' </summary>
    Public Class RibbonControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private _selectedPage As RibbonPage

        Public Sub New()
            Dock = DockStyle.Top
            Height = 26
        End Sub

        Public Property ApplicationButtonDropDownControl As ApplicationMenu
        Public Property ApplicationButtonText As String
        Public Property ApplicationCaption As String
        Public Property ApplicationIcon As Image
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MaxItemId As Integer
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowExpandCollapseButton As Utils.DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property StatusBar As RibbonStatusBar
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation

        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(ByVal value As RibbonPage)
                _selectedPage = value
                If Pages.Contains(value) AndAlso tabs.TabPages.Count = Pages.Count Then tabs.SelectedIndex = Pages.IndexOf(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim height = 0
            If Pages.Count > 0 Then
                For Each page In Pages
                    Dim tab As New TabPage(page.Text)
                    Dim groups As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                    For Each group In page.Groups
                        Dim box As New GroupBox With {.Text = group.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                        Dim links As New FlowLayoutPanel With {.Location = New Point(3, 16), .AutoSize = True, .WrapContents = False}
                        group.ItemLinks.ShowIn(links)
                        box.Controls.Add(links)
                        groups.Controls.Add(box)
                    Next
                    tab.Controls.Add(groups)
                    tabs.TabPages.Add(tab)
                Next
                Controls.Add(tabs)
                SelectedPage = _selectedPage
                height = 100
            End If
            If ApplicationButtonDropDownControl IsNot Nothing OrElse Pages.Count = 0 Then
                Dim strip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 26}
                If ApplicationButtonDropDownControl IsNot Nothing Then
                    Dim menuButton As New Button With {.Text = If(ApplicationButtonText, "Menu"), .Image = ApplicationIcon,
                                                       .AutoSize = True, .TextImageRelation = TextImageRelation.ImageBeforeText}
                    AddHandler menuButton.Click, Sub() ApplicationButtonDropDownControl.ShowPopup(menuButton.PointToScreen(New Point(0, menuButton.Height)))
                    strip.Controls.Add(menuButton)
                End If
                strip.Controls.Add(New Label With {.Text = ApplicationCaption, .AutoSize = True, .Padding = New Padding(0, 6, 0, 0)})
                Controls.Add(strip)
                height += strip.Height
            End If
            Me.Height = height
        End Sub

        ''' <summary>Once on a form, the items' shortcut keys raise their ItemClick while that form is active.</summary>
        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            Dim form = TryCast(Parent, Form)
            If form Is Nothing Then Return
            form.KeyPreview = True
            AddHandler form.KeyDown, AddressOf FormKeyDown
        End Sub

        Private Sub FormKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            For Each item In Items
                Dim button = TryCast(item, BarButtonItem)
                If button IsNot Nothing AndAlso button.ItemShortcut IsNot Nothing AndAlso button.ItemShortcut.Key = e.KeyData Then
                    button.OnItemClick()
                    e.Handled = True
                End If
            Next
        End Sub
    End Class

    ''' <summary>Shows its item links along the bottom of the form; right-aligned links at the right.</summary>
    Public Class RibbonStatusBar
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 30
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Ribbon As RibbonControl

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim left As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
            Dim right As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False}
            For Each item In ItemLinks
                If item.Alignment = BarItemLinkAlignment.Right Then
                    right.Controls.Add(item.CreateLinkControl())
                Else
                    left.Controls.Add(item.CreateLinkControl())
                End If
            Next
            Controls.Add(left)
            Controls.Add(right)
        End Sub
    End Class

    ''' <summary>
    ''' A popup with the item links on the left, the right pane beside them and the bottom pane
    ''' below; a click on an item closes it and raises the item's ItemClick.
    ''' </summary>
    Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize

        Private popup As Form

        Public Sub New(ByVal container As IContainer)
        End Sub

        Public Property BottomPaneControlContainer As PopupControlContainer
        Public Property RightPaneControlContainer As PopupControlContainer
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Name As String
        Public Property Ribbon As RibbonControl
        Public Property ShowRightPane As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub ShowPopup(ByVal location As Point)
            If popup Is Nothing Then popup = CreatePopup()
            ' Kept on the screen, as a popup menu is: it opens above the point when there is no room below.
            Dim screen = System.Windows.Forms.Screen.FromPoint(location).WorkingArea
            If location.Y + popup.Height > screen.Bottom Then location.Y -= popup.Height
            popup.Location = New Point(Math.Max(screen.Left, Math.Min(location.X, screen.Right - popup.Width)), Math.Max(screen.Top, location.Y))
            popup.Show()
            popup.Activate()
        End Sub

        Public Sub HidePopup()
            If popup IsNot Nothing Then popup.Hide()
        End Sub

        Private Function CreatePopup() As Form
            Dim form As New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .StartPosition = FormStartPosition.Manual,
                                       .ShowInTaskbar = False, .TopMost = True}
            Dim links As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            For Each item In ItemLinks
                Dim link = item.CreateLinkControl()
                AddHandler link.Click, Sub() HidePopup()
                links.Controls.Add(link)
            Next
            form.Controls.Add(links)
            Dim size = links.PreferredSize
            If ShowRightPane AndAlso RightPaneControlContainer IsNot Nothing Then
                ShowPane(form, RightPaneControlContainer, New Point(size.Width, 0))
                size = New Size(size.Width + RightPaneControlContainer.Width, Math.Max(size.Height, RightPaneControlContainer.Height))
            End If
            If BottomPaneControlContainer IsNot Nothing Then
                ShowPane(form, BottomPaneControlContainer, New Point(Math.Max(0, size.Width - BottomPaneControlContainer.Width), size.Height))
                size = New Size(Math.Max(size.Width, BottomPaneControlContainer.Width), size.Height + BottomPaneControlContainer.Height)
            End If
            form.ClientSize = size
            AddHandler form.FormClosing, Sub(sender, e)
                                             e.Cancel = e.CloseReason = CloseReason.UserClosing
                                             form.Hide()
                                         End Sub
            Return form
        End Function

        Private Shared Sub ShowPane(ByVal form As Form, ByVal pane As PopupControlContainer, ByVal location As Point)
            form.Controls.Add(pane)
            pane.Location = location
            pane.Visible = True
        End Sub
    End Class
End Namespace
