' Stand-in for DevExpress.Utils: the look settings that the program's designers set, applied
' where WinForms has the same.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
    End Enum

    ''' <summary>Font and colours of a control; each value set is passed on to the control it belongs to.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Private _font As Font
        Private _foreColor, _backColor As Color

        Public Sub New(Optional ByVal owner As Control = Nothing)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                If owner IsNot Nothing Then owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(ByVal value As Color)
                _foreColor = value
                If owner IsNot Nothing Then owner.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(ByVal value As Color)
                _backColor = value
                If owner IsNot Nothing Then owner.BackColor = value
            End Set
        End Property
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
    End Class
End Namespace
