' Stand-in for DevExpress.XtraBars: bar items and the controls that show their links, built on
' System.Windows.Forms. Each place an item is linked gets a control of its own, and every one of
' them raises the item's events.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Enum BarItemLinkAlignment
        [Default]
        Right
    End Enum

    Public Class BarShortcut
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>The items linked in one place, in order.</summary>
    Public Class BarItemLinkCollection
        Inherits List(Of BarItem)

        Public Overloads Sub Add(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Add(item)
        End Sub

        ''' <summary>Adds a control for each link to the panel.</summary>
        Friend Sub ShowIn(ByVal panel As Control)
            For Each linked In Me
                panel.Controls.Add(linked.CreateLinkControl())
            Next
        End Sub
    End Class

    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        ''' <summary>The buttons and labels that show this item's caption.</summary>
        Friend ReadOnly CaptionControls As New List(Of Control)

        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)

        Public Property Id As Integer
        Public Property Name As String
        Public Property Hint As String
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property RibbonStyle As Ribbon.RibbonItemStyles
        Public Property Alignment As BarItemLinkAlignment
        Public ReadOnly Property Appearance As New Utils.AppearanceObject

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                For Each shown In CaptionControls
                    shown.Text = value
                Next
            End Set
        End Property

        Friend Sub OnItemClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs)
        End Sub

        ''' <summary>A button that shows the caption and glyph and raises ItemClick.</summary>
        Friend Overridable Function CreateLinkControl() As Control
            Dim button As New Button With {.AutoSize = True, .Text = If(Caption = "", Hint, Caption), .Image = Glyph,
                                           .TextImageRelation = TextImageRelation.ImageBeforeText}
            If Appearance.Font IsNot Nothing Then button.Font = Appearance.Font
            AddHandler button.Click, Sub() OnLinkClick(button)
            CaptionControls.Add(button)
            Return button
        End Function

        Friend Overridable Sub OnLinkClick(ByVal link As Control)
            OnItemClick()
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        ''' <summary>The key that raises ItemClick while the form of a ribbon holding this item is active.</summary>
        Public Property ItemShortcut As BarShortcut
    End Class

    Public Class BarButtonGroup
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment

        Friend Overrides Function CreateLinkControl() As Control
            Dim label As New Label With {.AutoSize = True, .Text = Caption, .Padding = New Padding(0, 6, 0, 0)}
            CaptionControls.Add(label)
            Return label
        End Function
    End Class

    ''' <summary>A button that opens a menu of its links.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        Friend Overrides Sub OnLinkClick(ByVal link As Control)
            Dim menu As New ContextMenuStrip
            For Each persisted In LinksPersistInfo
                Dim linked = persisted.Item
                menu.Items.Add(linked.Caption, linked.Glyph, Sub() linked.OnItemClick())
            Next
            menu.Show(link, New Point(0, link.Height))
        End Sub
    End Class

    ''' <summary>An item that shows an editor: a text box, a progress bar or a colour button, after the Edit it is given.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object
        Private ReadOnly editors As New List(Of Control)
        Private laidOut As Boolean

        Public Event EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)

        Public Property Edit As RepositoryItem
        Public Property Width As Integer = 100

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Equals(_editValue, value) Then Return
                _editValue = value
                For Each editor In editors
                    ShowValue(editor)
                Next
                ' The values that the designer sets before the ribbon is laid out are no changes.
                If laidOut Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue(ByVal editor As Control)
            Dim bar = TryCast(editor, ProgressBar)
            If bar Is Nothing Then
                Dim text = Convert.ToString(_editValue)
                If editor.Text <> text Then editor.Text = text
            ElseIf IsNumeric(_editValue) Then
                bar.Value = CInt(Math.Max(0, Math.Min(bar.Maximum, CDbl(_editValue))))
            End If
        End Sub

        Friend Overrides Function CreateLinkControl() As Control
            laidOut = True
            If TypeOf Edit Is RepositoryItemColorEdit Then Return MyBase.CreateLinkControl()
            Dim editor As Control
            If TypeOf Edit Is RepositoryItemProgressBar Then
                editor = New ProgressBar With {.Maximum = Width, .Width = Width}
            Else
                editor = New TextBox With {.Width = Width}
                AddHandler editor.TextChanged, Sub() EditValue = editor.Text
            End If
            editors.Add(editor)
            ShowValue(editor)
            If Caption = "" Then Return editor
            Dim label As New Label With {.AutoSize = True, .Text = Caption, .Padding = New Padding(0, 6, 0, 0)}
            CaptionControls.Add(label)
            Dim panel As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Margin = Padding.Empty}
            panel.Controls.AddRange({label, editor})
            Return panel
        End Function

        ''' <summary>A colour button opens a colour dialog and takes the colour chosen as EditValue.</summary>
        Friend Overrides Sub OnLinkClick(ByVal link As Control)
            Using dialog As New ColorDialog
                If TypeOf EditValue Is Color Then dialog.Color = DirectCast(EditValue, Color)
                If dialog.ShowDialog() = DialogResult.OK Then EditValue = dialog.Color
            End Using
        End Sub
    End Class

    ''' <summary>A panel shown inside a popup; a click on it or on one of its controls raises its Click.</summary>
    Public Class PopupControlContainer
        Inherits XtraEditors.PanelControl

        Public Sub New(ByVal container As IContainer)
        End Sub

        Public Property Ribbon As Ribbon.RibbonControl
        Public Property ShowCloseButton As Boolean

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            AddHandler e.Control.Click, Sub(sender, args) OnClick(args)
        End Sub
    End Class

    ''' <summary>Holds the links of a popup menu.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Name As String
        Public Property Ribbon As Ribbon.RibbonControl
        Public Property ShowCaption As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
