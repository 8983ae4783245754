' Stand-in for DevExpress reporting: the printing types the reports use (borders, alignment,
' padding, shapes) and the localizer that gives the preview window its captions.

Namespace DevExpress.XtraPrinting

    <Flags()>
    Public Enum BorderSide
        None = 0
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum ImageSizeMode
        Normal
        StretchImage
        CenterImage
    End Enum

    Public Enum TextAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        TopJustify
        MiddleJustify
        BottomJustify
    End Enum

    ''' <summary>Inner spacing of a control, in units of the given Dpi.</summary>
    Public Structure PaddingInfo
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Dpi As Single

        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer, ByVal dpi As Single)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
            Me.Dpi = dpi
        End Sub
    End Structure

End Namespace

Namespace DevExpress.XtraPrinting.Shape

    ''' <summary>The arrow drawn by an XRShape (pointing up before the shape's Angle is applied).</summary>
    Public Class ShapeArrow
    End Class

End Namespace

Namespace DevExpress.XtraPrinting.Localization

    ''' <summary>The captions of the preview window.</summary>
    Public Enum PreviewStringId
        PreviewForm_Caption
        TB_TTip_Print
        TB_TTip_ZoomIn
        TB_TTip_ZoomOut
        TB_TTip_FirstPage
        TB_TTip_PreviousPage
        TB_TTip_NextPage
        TB_TTip_LastPage
        TB_TTip_Close
        SB_PageOfPages
        SB_Zoom
        Msg_Printed
    End Enum

    ''' <summary>
    ''' Gives the preview window its captions. Inherit it and override GetLocalizedString for
    ''' another language, then install the instance as Active.
    ''' </summary>
    Public Class PreviewLocalizer
        Public Shared Property Active As PreviewLocalizer = New PreviewLocalizer()

        ''' <summary>SB_PageOfPages takes {0} = page number and {1} = page count; SB_Zoom takes {0} = percent; Msg_Printed takes {0} = page count and {1} = folder.</summary>
        Public Overridable Function GetLocalizedString(ByVal id As PreviewStringId) As String
            Select Case id
                Case PreviewStringId.PreviewForm_Caption : Return "Preview"
                Case PreviewStringId.TB_TTip_Print : Return "Print"
                Case PreviewStringId.TB_TTip_ZoomIn : Return "Zoom In"
                Case PreviewStringId.TB_TTip_ZoomOut : Return "Zoom Out"
                Case PreviewStringId.TB_TTip_FirstPage : Return "First Page"
                Case PreviewStringId.TB_TTip_PreviousPage : Return "Previous Page"
                Case PreviewStringId.TB_TTip_NextPage : Return "Next Page"
                Case PreviewStringId.TB_TTip_LastPage : Return "Last Page"
                Case PreviewStringId.TB_TTip_Close : Return "Close"
                Case PreviewStringId.SB_PageOfPages : Return "Page {0} of {1}"
                Case PreviewStringId.SB_Zoom : Return "Zoom {0}%"
                Case PreviewStringId.Msg_Printed : Return "{0} page(s) printed to {1}"
            End Select
            Return id.ToString()
        End Function
    End Class

End Namespace
