Imports ESS.Machine

''' <summary>
''' Transfers students from the old ESS: reads the first sheet of an .xlsx file whose first row
''' names the columns Ma_sv, Ho_ten, Ngay_sinh, Gioi_tinh (Nam/Nữ) and Ten_lop, previews the rows
''' (frmESS_ChuyenDuLieuView), adds each valid student to STU_HoSoSinhVien and to the list of the
''' named class (STU_DanhSach), and lists the rejected rows with their reason (frmESS_ChuyenDuLieuErr).
''' </summary>
Public Class frmESS_ChuyenDuLieuList
    Inherits System.Windows.Forms.Form

    Friend Shared ReadOnly Cot As String() = {"Ma_sv", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Ten_lop"}

    Friend WithEvents txtFile As New TextBox With {.Name = "txtFile", .Location = New Point(110, 20), .Width = 520, .ReadOnly = True}
    Friend WithEvents cmdChonFile As New DevExpress.XtraEditors.SimpleButton With {.Name = "cmdChonFile", .Text = "Chọn tệp", .Location = New Point(640, 16), .Size = New Size(89, 30)}
    Friend WithEvents cmdXem As New DevExpress.XtraEditors.SimpleButton With {.Name = "cmdXem", .Text = "Xem dữ liệu", .Location = New Point(110, 60), .Size = New Size(110, 30)}
    Friend WithEvents cmdChuyen As New DevExpress.XtraEditors.SimpleButton With {.Name = "cmdChuyen", .Text = "Chuyển dữ liệu", .Location = New Point(230, 60), .Size = New Size(110, 30)}
    Friend WithEvents cmdClose As New DevExpress.XtraEditors.SimpleButton With {.Name = "cmdClose", .Text = "Thoát", .Location = New Point(350, 60), .Size = New Size(89, 30)}
    Friend ReadOnly lblKetQua As New Label With {.Name = "lblKetQua", .Location = New Point(110, 105), .AutoSize = True}

    Public Sub New()
        Me.Name = "frmESS_ChuyenDuLieuList"
        Me.Text = "CHUYỂN DỮ LIỆU TỪ ESS CŨ"
        Me.ClientSize = New Size(760, 150)
        Me.Controls.Add(New Label With {.Text = "Tệp Excel", .Location = New Point(20, 23), .AutoSize = True})
        Me.Controls.AddRange(New Control() {txtFile, cmdChonFile, cmdXem, cmdChuyen, cmdClose, lblKetQua})
    End Sub

    Private Sub frmESS_ChuyenDuLieuList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SetQuyenTruyCap(cmdChuyen, Nothing, Nothing, Nothing)
    End Sub

    Private Sub frmESS_ChuyenDuLieuList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim rect As New Rectangle(0, 0, Width, Height)
        Dim br As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(br, 0, 0, Width, Height)
        br.Dispose()
    End Sub

#Region "Buttons clicks"
    Private Sub cmdChonFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdChonFile.Click
        Using dlg As New OpenFileDialog With {.Filter = "Excel (*.xlsx)|*.xlsx"}
            If dlg.ShowDialog() = DialogResult.OK Then txtFile.Text = dlg.FileName
        End Using
    End Sub

    Private Sub cmdXem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdXem.Click
        Try
            Dim frm As New frmESS_ChuyenDuLieuView
            frm.grcDuLieuErrr.DataSource = DocFile(txtFile.Text).DefaultView
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdChuyen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdChuyen.Click
        Try
            Dim loi As DataTable = Nothing
            Dim so As Integer = ChuyenDuLieu(DocFile(txtFile.Text), loi)
            lblKetQua.Text = "Đã chuyển " & so & " sinh viên, " & loi.Rows.Count & " dòng lỗi."
            If loi.Rows.Count > 0 Then
                Dim frm As New frmESS_ChuyenDuLieuErr(loi)
                frm.ShowDialog()
                frm.Dispose()
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
#End Region

#Region "Data"
    ''' <summary>The rows of the file's first sheet, one text column per heading of Cot.</summary>
    Friend Function DocFile(ByVal path As String) As DataTable
        If path = "" Then Throw New Exception("Bạn phải chọn tệp dữ liệu !")
        Dim dt As New DataTable
        For Each c As String In Cot
            dt.Columns.Add(c, GetType(String))
        Next
        Using wb As New ClosedXML.Excel.XLWorkbook(path)
            Dim ws As ClosedXML.Excel.IXLWorksheet = wb.Worksheet(1)
            Dim last As Integer = ws.LastRowUsed().RowNumber()
            Dim cols As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            For Each cell As ClosedXML.Excel.IXLCell In ws.Row(1).CellsUsed()
                cols(cell.GetString().Trim) = cell.Address.ColumnNumber
            Next
            For Each c As String In Cot
                If Not cols.ContainsKey(c) Then Throw New Exception("Tệp thiếu cột " & c & " !")
            Next
            For r As Integer = 2 To last
                Dim row As DataRow = dt.NewRow
                For Each c As String In Cot
                    Dim cell As ClosedXML.Excel.IXLCell = ws.Cell(r, cols(c))
                    row(c) = If(cell.DataType = ClosedXML.Excel.XLDataType.DateTime, cell.GetDateTime().ToString("dd/MM/yyyy"), cell.GetFormattedString().Trim)
                Next
                If row("Ma_sv").ToString <> "" OrElse row("Ho_ten").ToString <> "" Then dt.Rows.Add(row)
            Next
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Adds each valid row as a student of its class; returns how many were added, and in loi the
    ''' rejected rows with their reason (Ly_do).
    ''' </summary>
    Friend Function ChuyenDuLieu(ByVal dt As DataTable, ByRef loi As DataTable) As Integer
        loi = dt.Clone()
        loi.Columns.Add("Ly_do", GetType(String))
        Dim so As Integer = 0
        Dim daCo As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each r As DataRow In dt.Rows
            Dim ngay As Date
            Dim lop As DataTable = UDB.SelectTableP("SELECT ID_lop, ID_he, ID_chuyen_nganh, Khoa_hoc FROM STU_Lop WHERE Ten_lop = @p0", r("Ten_lop").ToString)
            Dim lyDo As String = ""
            If r("Ma_sv").ToString = "" OrElse r("Ho_ten").ToString = "" Then
                lyDo = "Thiếu mã sinh viên hoặc họ tên"
            ElseIf Not Date.TryParseExact(r("Ngay_sinh").ToString, New String() {"dd/MM/yyyy", "d/M/yyyy"}, Nothing, Globalization.DateTimeStyles.None, ngay) Then
                lyDo = "Ngày sinh không hợp lệ"
            ElseIf lop.Rows.Count = 0 Then
                lyDo = "Không có lớp " & r("Ten_lop").ToString
            ElseIf daCo.Contains(r("Ma_sv").ToString) OrElse CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM STU_HoSoSinhVien WHERE Ma_sv = @p0", r("Ma_sv").ToString)) > 0 Then
                lyDo = "Mã sinh viên đã có"
            End If
            If lyDo <> "" Then
                Dim e As DataRow = loi.Rows.Add(r.ItemArray)
                e("Ly_do") = lyDo
                Continue For
            End If
            Dim l As DataRow = lop.Rows(0)
            Dim gioiTinh As Integer = If(r("Gioi_tinh").ToString.Trim.ToLower = "nữ", 1, 0)
            Dim idSv As Object = UDB.ExecuteScalarP("INSERT INTO STU_HoSoSinhVien (Ma_sv, Ho_ten, Ngay_sinh, ID_gioi_tinh, ID_he, ID_chuyen_nganh, Nam_nhap_hoc, Trung_tuyen, Da_nhap_truong) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 1, 1); SELECT LAST_INSERT_ID()",
                                                    r("Ma_sv").ToString, r("Ho_ten").ToString, ngay, gioiTinh, l("ID_he"), l("ID_chuyen_nganh"), l("Khoa_hoc"))
            UDB.ExecuteP("INSERT INTO STU_DanhSach (ID_sv, ID_lop) VALUES (@p0, @p1)", idSv, l("ID_lop"))
            daCo.Add(r("Ma_sv").ToString)
            so += 1
        Next
        Return so
    End Function
#End Region
End Class
