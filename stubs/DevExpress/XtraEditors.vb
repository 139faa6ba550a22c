' Stand-in for DevExpress.XtraEditors: the editors and panels that the program's designers use,
' each one the WinForms control that does the same work.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A text box whose EditValue is its Text.</summary>
    Public Class TextEdit
        Inherits TextBox

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property MenuManager As Object

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                ' In this stub EditValue always passes through Text, so setting 5 reads back as
                ' the string "5". DevExpress's TextEdit returns the value as it was set.
                Text = Convert.ToString(value)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' This is only stored: NoBorder leaves the panel's border unchanged in this stub, unlike
        ''' DevExpress, which then draws no border.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        ''' <summary>
        ''' This is only stored: this stub draws no image in the caption, unlike DevExpress's
        ''' GroupControl.
        ''' </summary>
        Public Property CaptionImage As Image

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Shows the image in EditValue.</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            Properties = New RepositoryItemPictureEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                ' Anything but an Image, such as a byte array, shows no picture in this stub.
                ' DevExpress's PictureEdit also loads an image from its bytes.
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum PictureSizeMode
        Clip
        Zoom
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The settings of an editor; those set on a control's Properties apply to that control.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Protected ReadOnly Owner As Control

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Friend Sub New(ByVal owner As Control)
            Me.Owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Name As String
        Public Property AutoHeight As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public Sub New()
        End Sub

        Friend Sub New(ByVal owner As TextBox)
            MyBase.New(owner)
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return DirectCast(Owner, TextBox).ReadOnly
            End Get
            Set(ByVal value As Boolean)
                DirectCast(Owner, TextBox).ReadOnly = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItem

        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItem

        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Friend Sub New(ByVal owner As PictureBox)
            MyBase.New(owner)
        End Sub

        Public Property BorderStyle As BorderStyles

        Public Property SizeMode As PictureSizeMode
            Get
                Return If(DirectCast(Owner, PictureBox).SizeMode = PictureBoxSizeMode.Zoom, PictureSizeMode.Zoom, PictureSizeMode.Clip)
            End Get
            Set(ByVal value As PictureSizeMode)
                DirectCast(Owner, PictureBox).SizeMode = If(value = PictureSizeMode.Zoom, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Normal)
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Enum ErrorType
        [Default]
        Warning
    End Enum

    ''' <summary>
    ''' Shows the text given to SetError beside the control, as its tooltip. It adds no icon control:
    ''' Mono's error provider does, and that icon takes a cell of the designers' table layouts.
    ''' </summary>
    Public Class DXErrorProvider
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly tips As New ToolTip

        Public Sub New(ByVal container As IContainer)
        End Sub

        Public Property ContainerControl As ContainerControl

        Public Sub SetError(ByVal control As Control, ByVal text As String)
            tips.SetToolTip(control, text)
        End Sub

        ''' <summary>
        ''' This stub ignores the type, while DevExpress shows a different icon for each error type.
        ''' </summary>
        Public Sub SetErrorType(ByVal control As Control, ByVal type As ErrorType)
        End Sub

        Public Sub SetIconAlignment(ByVal control As Control, ByVal alignment As ErrorIconAlignment)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
