' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraEditors and its
' Controls, Repository and Mask namespaces. Each control is the matching WinForms control.

Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        MiddleCenter
        MiddleLeft
        MiddleRight
        TopCenter
        BottomCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum LineLocation
        [Default]
        Top
        Bottom
        Left
        Right
        Center
    End Enum

    ''' <summary>A form whose Appearance.Font sets the form's font.</summary>
    Partial Public Class XtraForm
        Inherits Form

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    ''' <summary>A push button. The image, when given, stands left of the text.</summary>
    Partial Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        ''' <summary>An ImageCollection; it holds no images here and is only kept.</summary>
        Public Shadows Property ImageList As Object
        Public Shadows Property ImageIndex As Integer = -1
        Public Property ImageLocation As ImageLocation
        Public Property ToolTip As String
    End Class

    ''' <summary>A button that also opens its popup menu next to itself when clicked.</summary>
    Partial Public Class DropDownButton
        Inherits SimpleButton

        Public Property DropDownControl As DevExpress.XtraBars.PopupMenu
        Public Property MenuManager As DevExpress.XtraBars.BarManager

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If DropDownControl Is Nothing Then Exit Sub
            ' Opens below the button, or above it when there is no room below.
            Dim menu As ContextMenuStrip = DropDownControl.Menu
            DropDownControl.Fill()
            Dim h As Integer = menu.PreferredSize.Height
            Dim y As Integer = If(PointToScreen(New Point(0, Height)).Y + h > Screen.FromControl(Me).WorkingArea.Bottom, -h, Height)
            menu.Show(Me, New Point(0, y))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Arrow at the right edge marks the drop-down.
            Dim x As Integer = Width - 12, y As Integer = Height \ 2 - 1
            e.Graphics.FillPolygon(SystemBrushes.ControlText, New Point() {New Point(x, y), New Point(x + 7, y), New Point(x + 3, y + 4)})
        End Sub
    End Class

    Partial Public Class LabelControl
        Inherits Label

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public Property AutoSizeMode As LabelAutoSizeMode
        Public Property LineLocation As LineLocation
        Public Property LineVisible As Boolean
    End Class

    Partial Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Shadows Property BorderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Two panels; Horizontal = False stacks them one above the other, and
    ''' SplitterPosition is the size of the first one.</summary>
    Partial Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize

        Private _position As Integer = -1

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                _position = value
                ApplyPosition()
            End Set
        End Property

        ' The position may come before the control has its final size; it is applied again
        ' whenever the size changes until it fits.
        Private Sub ApplyPosition()
            If _position < 0 Then Exit Sub
            Try
                SplitterDistance = _position
                If SplitterDistance = _position Then _position = -1
            Catch ex As Exception
            End Try
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ApplyPosition()
        End Sub

        Public Shadows Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Shadows Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyPosition()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Combo
        Ellipsis
    End Enum

    Partial Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Combo)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
    End Class

    Partial Public Class ImageComboBoxItem
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public Property Description As String
        Public Property Value As Object
        Public Property ImageIndex As Integer

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Partial Public Class MaskProperties
        Public Property EditMask As String
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor shown inside a grid cell or a bar item.</summary>
    Partial Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property Buttons As New List(Of EditorButton)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Property Caption As String
    End Class

    Partial Public Class RepositoryItemImageComboBox
        Inherits RepositoryItem

        Public ReadOnly Property Items As New List(Of ImageComboBoxItem)
    End Class

    Partial Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItem

        Public Property DataSource As Object
        Public Property DisplayMember As String
        Public Property ValueMember As String
    End Class

    Partial Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Property AllowFocused As Boolean = True
        Public Property BorderStyle As BorderStyles
    End Class

    Partial Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem

        Public Property IsFloatValue As Boolean = True
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties
    End Class

End Namespace
