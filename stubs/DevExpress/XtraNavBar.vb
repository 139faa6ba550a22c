' Stand-in for DevExpress.XtraNavBar: a side menu that shows its groups' captions and their item
' links, built on System.Windows.Forms.
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraNavBar

    Public Enum NavBarDragDrop
        [Default]
        None
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
    End Class

    Public Class NavBarItem
        Inherits Component

        Public Event LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs)

        Public Property Caption As String
        Public Property Name As String
        Public Property SmallImage As Image

        Friend Sub OnLinkClicked()
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs)
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(ByVal item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
    End Class

    Public Class NavBarGroup
        Inherits Component

        Public Property Caption As String
        Public Property Expanded As Boolean
        Public ReadOnly Property ItemLinks As New List(Of NavBarItemLink)
        Public Property LargeImage As Image
        Public Property Name As String
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    ''' <summary>Each group's caption, then a link a line for its items; a click on a link raises the item's LinkClicked.</summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Public Property ActiveGroup As NavBarGroup
        Public Shadows Property BorderStyle As BorderStyles
        Public Property DragDropFlags As NavBarDragDrop
        Public ReadOnly Property Groups As New List(Of NavBarGroup)
        Public ReadOnly Property Items As New List(Of NavBarItem)
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Builds the menu once, from the groups and links present at this point. Later changes to
        ''' Groups, ItemLinks or captions never appear, unlike the real control, which repaints on
        ''' such changes.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim lines As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
            For Each group In Groups
                lines.Controls.Add(New Label With {.Text = group.Caption, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold), .Margin = New Padding(6, 10, 3, 3)})
                For Each link In group.ItemLinks
                    Dim shown = link
                    Dim label As New LinkLabel With {.Text = link.Item.Caption, .AutoSize = True, .Margin = New Padding(20, 3, 3, 3)}
                    AddHandler label.LinkClicked, Sub() shown.Item.OnLinkClicked()
                    lines.Controls.Add(label)
                Next
            Next
            Controls.Add(lines)
        End Sub
    End Class
End Namespace
