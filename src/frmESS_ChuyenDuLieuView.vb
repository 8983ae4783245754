''' <summary>
''' Paints a vertical gradient background, closes on a button click, and shows in txtSo_sv the row
''' count of the DataView bound to grvDuLieuErrr each time that grid's data source changes.
''' </summary>
Public Class frmESS_ChuyenDuLieuView

#Region "Load Form"
    Private Sub frmESS_ChuyenDuLieuView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub frmESS_ChuyenDuLieuView_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim rect As New Rectangle(0, 0, Width, Height)
        ' An angle of 90 degrees runs the gradient from gBgColor1 at the top to gBgColor2 at the
        ' bottom.
        Dim br As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, mdlCommon.gBgColor1, mdlCommon.gBgColor2, 90.0F)
        e.Graphics.FillRectangle(br, 0, 0, Width, Height)
        ' A new brush is created on every Paint, so each one is disposed here.
        br.Dispose()
    End Sub
#End Region

#Region "Buttons clicks"
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
#End Region

#Region "Utilities"
    Private Sub grdDanhSachSinhVien_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvDuLieuErrr.DataSourceChanged
        ' A cleared data source leaves the previous count in the text box unchanged.
        If grvDuLieuErrr.DataSource Is Nothing Then
            Exit Sub
        End If
        ' The data source must be a DataView; for any other type, CType raises an
        ' InvalidCastException.
        Dim dv As DataView = CType(grvDuLieuErrr.DataSource, DataView)
        ' Count reflects the view's filter, so 3 rows left by a RowFilter out of 10 shows "3".
        txtSo_sv.Text = CStr(dv.Count)
    End Sub

#End Region
End Class
