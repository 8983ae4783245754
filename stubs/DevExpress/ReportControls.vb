' Stand-in for DevExpress reporting: the report controls (XRControl and its kinds), their data
' bindings and summaries. Controls keep what the designers set; the run (ReportRun.vb) evaluates
' bindings and summaries, fires the print events and turns each control into page items.

Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        CSharp
        VisualBasic
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Enum SummaryFunc
        Sum
        RecordNumber
        RunningSum
        Custom
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum LineDirection
        Horizontal
        Vertical
        Slant
        BackSlant
    End Enum

    Public Enum ProcessDuplicatesMode
        Leave
        Merge
    End Enum

    Public Enum VerticalAnchorStyles
        None
        Top
        Bottom
        Both
    End Enum

    Public Class SummaryGetResultEventArgs
        Inherits EventArgs
        Public Property Result As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub SummaryGetResultHandler(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs)

    Public Class PrintOnPageEventArgs
        Inherits EventArgs
        Public Property PageIndex As Integer
        Public Property PageCount As Integer
        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub PrintOnPageEventHandler(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)

    ''' <summary>Settings of a summary shown by an XRLabel or XRTableCell.</summary>
    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean
    End Class

    ''' <summary>Binds a property of a control (Text, Image) to a column of a data source.</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    ''' <summary>The bindings of a control; a new binding of a property replaces the former one.</summary>
    Public Class XRBindingCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal propertyName As String) As XRBinding
            Get
                For Each b As XRBinding In Me
                    If String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XRBinding)
            Dim old As XRBinding = Me(item.PropertyName)
            If old IsNot Nothing Then
                index = IndexOf(old)
                RemoveAt(index)
            End If
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>Which of its own style values a control uses (kept, not interpreted).</summary>
    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>The child controls of a control or band.</summary>
    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)

        Private ReadOnly _owner As XRControl

        Public Sub New(ByVal owner As XRControl)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal controls As XRControl())
            For Each c As XRControl In controls
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XRControl)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>
    ''' Base of report controls, bands and reports. Font, colours, borders, padding and alignment
    ''' not set on a control are taken from its parent. Positions and sizes are in report units.
    ''' </summary>
    Public Class XRControl
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler
        Public Event PrintOnPage As PrintOnPageEventHandler

        Private _font As Font
        Private _foreColor As Color?
        Private _backColor As Color?
        Private _borderColor As Color?
        Private _borders As BorderSide?
        Private _borderWidth As Single?
        Private _padding As PaddingInfo?
        Private _textAlignment As TextAlignment?
        Private _controls As XRControlCollection

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property LocationFloat As DevExpress.Utils.PointFloat
        Public Property SizeF As SizeF = New SizeF(100, 23)
        Public Property Dpi As Single = 100
        Public Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Private _parent As XRControl

        ''' <summary>The control, band or report that holds this one.</summary>
        Public Property Parent As XRControl
            Get
                Return _parent
            End Get
            Friend Set(ByVal value As XRControl)
                _parent = value
            End Set
        End Property

        Public ReadOnly Property Controls As XRControlCollection
            Get
                If _controls Is Nothing Then _controls = New XRControlCollection(Me)
                Return _controls
            End Get
        End Property

        Public Property LocationF As PointF
            Get
                Return New PointF(LocationFloat.X, LocationFloat.Y)
            End Get
            Set(ByVal value As PointF)
                LocationFloat = New DevExpress.Utils.PointFloat(value.X, value.Y)
            End Set
        End Property

        Public Property Location As Point
            Get
                Return New Point(CInt(LocationFloat.X), CInt(LocationFloat.Y))
            End Get
            Set(ByVal value As Point)
                LocationFloat = New DevExpress.Utils.PointFloat(value.X, value.Y)
            End Set
        End Property

        Public Property Size As Size
            Get
                Return New Size(CInt(SizeF.Width), CInt(SizeF.Height))
            End Get
            Set(ByVal value As Size)
                SizeF = New SizeF(value.Width, value.Height)
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(ByVal value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                Return New Font("Times New Roman", 9.75!)
            End Get
            Set(ByVal value As Font)
                _font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If _foreColor.HasValue Then Return _foreColor.Value
                If Parent IsNot Nothing Then Return Parent.ForeColor
                Return Color.Black
            End Get
            Set(ByVal value As Color)
                _foreColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                If _backColor.HasValue Then Return _backColor.Value
                If Parent IsNot Nothing Then Return Parent.BackColor
                Return Color.Transparent
            End Get
            Set(ByVal value As Color)
                _backColor = value
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                If _borderColor.HasValue Then Return _borderColor.Value
                If Parent IsNot Nothing Then Return Parent.BorderColor
                Return Color.Black
            End Get
            Set(ByVal value As Color)
                _borderColor = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                If _borders.HasValue Then Return _borders.Value
                If Parent IsNot Nothing Then Return Parent.Borders
                Return BorderSide.None
            End Get
            Set(ByVal value As BorderSide)
                _borders = value
            End Set
        End Property

        Public Property BorderWidth As Single
            Get
                If _borderWidth.HasValue Then Return _borderWidth.Value
                If Parent IsNot Nothing Then Return Parent.BorderWidth
                Return 1
            End Get
            Set(ByVal value As Single)
                _borderWidth = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                If _padding.HasValue Then Return _padding.Value
                If Parent IsNot Nothing Then Return Parent.Padding
                Return New PaddingInfo(0, 0, 0, 0, 100)
            End Get
            Set(ByVal value As PaddingInfo)
                _padding = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                If _textAlignment.HasValue Then Return _textAlignment.Value
                If Parent IsNot Nothing Then Return Parent.TextAlignment
                Return TextAlignment.TopLeft
            End Get
            Set(ByVal value As TextAlignment)
                _textAlignment = value
            End Set
        End Property

        ''' <summary>Finds a child control by name; with deep = True also inside nested containers.</summary>
        Public Function FindControl(ByVal name As String, ByVal deep As Boolean) As XRControl
            For Each c As XRControl In Controls
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            If deep Then
                For Each c As XRControl In Controls
                    Dim found As XRControl = c.FindControl(name, True)
                    If found IsNot Nothing Then Return found
                Next
            End If
            Return Nothing
        End Function

        Friend Sub OnBeforePrint(ByVal e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnPrintOnPage(ByVal e As PrintOnPageEventArgs)
            RaiseEvent PrintOnPage(Me, e)
        End Sub

        ''' <summary>Adds what this control shows to the band being laid out; bounds are in hundredths of an inch.</summary>
        Friend Overridable Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            chunk.Items.Add(run.NewItem(Me, PageItemKind.Text, bounds))
            run.RenderChildren(Me, bounds, chunk)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A text control; its Text may come from a binding or a summary.</summary>
    Public Class XRLabel
        Inherits XRControl

        Public Event SummaryGetResult As SummaryGetResultHandler
        Public Event SummaryReset As EventHandler
        Public Event SummaryRowChanged As EventHandler

        Public Property Summary As XRSummary
        Public Property Multiline As Boolean
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property AutoWidth As Boolean
        Public Property Angle As Single
        Public Property ProcessDuplicatesMode As ProcessDuplicatesMode

        Friend Sub OnSummaryGetResult(ByVal e As SummaryGetResultEventArgs)
            RaiseEvent SummaryGetResult(Me, e)
        End Sub

        Friend Sub OnSummaryReset()
            RaiseEvent SummaryReset(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnSummaryRowChanged()
            RaiseEvent SummaryRowChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Public Property Weight As Double = 1
        Public Property RowSpan As Integer = 1
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public Property Weight As Double = 1

        Public ReadOnly Property Cells As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    ''' <summary>A table: rows share its height and cells share their row's width, by Weight.</summary>
    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As XRControlCollection
            Get
                Return Controls
            End Get
        End Property

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            run.RenderTable(Me, bounds, chunk)
        End Sub
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineDirection As LineDirection = LineDirection.Horizontal
        Public Property LineStyle As System.Drawing.Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
        Public Property LineWidth As Integer = 1
        Public Property AnchorVertical As VerticalAnchorStyles

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            chunk.Items.Add(run.NewItem(Me, PageItemKind.Line, bounds))
        End Sub
    End Class

    Public Class XRShape
        Inherits XRControl

        Public Property Angle As Integer
        Public Property FillColor As Color = Color.Transparent
        Public Property Shape As DevExpress.XtraPrinting.Shape.ShapeArrow

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            chunk.Items.Add(run.NewItem(Me, PageItemKind.Shape, bounds))
        End Sub
    End Class

    ''' <summary>A container drawn with its borders; its controls are placed inside it.</summary>
    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            chunk.Items.Add(run.NewItem(Me, PageItemKind.Image, bounds))
        End Sub
    End Class

    Public Class XRCheckBox
        Inherits XRControl

        Public Property Checked As Boolean

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            chunk.Items.Add(run.NewItem(Me, PageItemKind.Check, bounds))
        End Sub
    End Class

    ''' <summary>Rich text, shown as its plain text (RTF from SerializableRtfString, or Html with the tags removed).</summary>
    Public Class XRRichText
        Inherits XRControl

        Private _rtf As String = ""

        Public Property SerializableRtfString As String
            Get
                Return _rtf
            End Get
            Set(ByVal value As String)
                _rtf = value
                Try
                    Using box As New RichTextBox()
                        box.Rtf = value
                        Text = box.Text
                    End Using
                Catch ex As Exception
                    Text = ""
                End Try
            End Set
        End Property

        Public WriteOnly Property Html As String
            Set(ByVal value As String)
                Dim plain As String = System.Text.RegularExpressions.Regex.Replace(value, "<[^>]*>", "")
                Text = System.Net.WebUtility.HtmlDecode(plain)
            End Set
        End Property
    End Class

    ''' <summary>Starts a new page at its position in the band.</summary>
    Public Class XRPageBreak
        Inherits XRControl

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            chunk.BreakAt = bounds.Y
        End Sub
    End Class

    ''' <summary>Shows "page / page count".</summary>
    Public Class XRPageInfo
        Inherits XRControl

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            Dim item As PageItem = run.NewItem(Me, PageItemKind.Text, bounds)
            item.IsPageInfo = True
            chunk.Items.Add(item)
        End Sub
    End Class

    ''' <summary>Prints another report (ReportSource) at its place; the band grows to hold it.</summary>
    Public Class XRSubreport
        Inherits XRControl

        Public Property ReportSource As XtraReport

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            run.RenderSubreport(Me, bounds, chunk)
        End Sub
    End Class

End Namespace
