Imports DevExpress.XtraPrinting.Localization

''' <summary>
''' Vietnamese captions of the print preview window. frmMain installs it as
''' PreviewLocalizer.Active before any screen opens.
''' </summary>
Public Class VietnameseReportPreview
    Inherits PreviewLocalizer

    Public Overrides Function GetLocalizedString(ByVal id As PreviewStringId) As String
        Select Case id
            Case PreviewStringId.PreviewForm_Caption : Return "Xem trước khi in"
            Case PreviewStringId.TB_TTip_Print : Return "In"
            Case PreviewStringId.TB_TTip_ZoomIn : Return "Phóng to"
            Case PreviewStringId.TB_TTip_ZoomOut : Return "Thu nhỏ"
            Case PreviewStringId.TB_TTip_FirstPage : Return "Trang đầu"
            Case PreviewStringId.TB_TTip_PreviousPage : Return "Trang trước"
            Case PreviewStringId.TB_TTip_NextPage : Return "Trang sau"
            Case PreviewStringId.TB_TTip_LastPage : Return "Trang cuối"
            Case PreviewStringId.TB_TTip_Close : Return "Đóng"
            Case PreviewStringId.SB_PageOfPages : Return "Trang {0} / {1}"
            Case PreviewStringId.SB_Zoom : Return "Thu phóng {0}%"
            Case PreviewStringId.Msg_Printed : Return "Đã in {0} trang vào thư mục {1}"
        End Select
        Return MyBase.GetLocalizedString(id)
    End Function
End Class
