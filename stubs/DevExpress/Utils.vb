' Stand-in for DevExpress (not served), built on WinForms: DevExpress.Utils.
' Enums, the image collection, tooltips and appearance objects.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    ''' <summary>Font and colours of a DevExpress element. When it belongs to a control, Font,
    ''' BackColor and ForeColor are applied to that control.</summary>
    Partial Public Class AppearanceObject
        Private ReadOnly _owner As Control
        Private _font As Font
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty

        Public Sub New()
        End Sub

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If _owner IsNot Nothing AndAlso value IsNot Nothing Then _owner.Font = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                If _owner IsNot Nothing Then _owner.BackColor = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                If _owner IsNot Nothing Then _owner.ForeColor = value
            End Set
        End Property
    End Class

    Partial Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Partial Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    ''' <summary>Serialized images of an ImageCollection; the forms' .resx files hold none, so
    ''' designers assign Nothing.</summary>
    Partial Public Class ImageCollectionStreamer
    End Class

    ''' <summary>A list of images for buttons and bar items.</summary>
    Partial Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ImageSize As New Size(16, 16)
        Public Property ImageStream As ImageCollectionStreamer
        Public ReadOnly Property Images As New ImageCollectionImages

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class ImageCollectionImages
        Inherits List(Of Image)

        Private ReadOnly _keys As New Dictionary(Of Integer, String)

        ''' <summary>Names the image at index; indexes without an image are remembered too.</summary>
        Public Sub SetKeyName(index As Integer, name As String)
            _keys(index) = name
        End Sub
    End Class

    Partial Public Class ToolTipTitleItem
        Public Property Text As String
    End Class

    Partial Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipTitleItem)
    End Class

End Namespace

Namespace DevExpress.Utils.MVVM

    ''' <summary>Placed on a form only; it does nothing.</summary>
    Partial Public Class MVVMContext
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
