Imports ESS.BLL.BLL

''' <summary>Discipline summary of a school year: disciplined students per class, semester and measure
''' (all classes). Opened by frmESS_KyLuatList with the year; frmESS_ThongKeKyLuat and
''' frmESS_ThongKeKhenThuong are the menu's statistics screens built on it.</summary>
Public Class frmESS_TongHopKyLuat
    Dim mNam_hoc As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal Nam_hoc As String)
        InitializeComponent()
        mNam_hoc = Nam_hoc
    End Sub

    ''' <summary>Title of the screen and of the printed list.</summary>
    Protected Overridable ReadOnly Property Tieu_de As String
        Get
            Return "TỔNG HỢP SINH VIÊN BỊ KỶ LUẬT"
        End Get
    End Property

    ''' <summary>The rows of the summary for a school year, with captions as column names.</summary>
    Protected Overridable Function Load_TongHop(ByVal Nam_hoc As String) As DataTable
        Dim dt As DataTable = New KyLuat_BLL().ThongKe_KyLuat(Nam_hoc)
        dt.Columns("Ten_lop").ColumnName = "Lớp"
        dt.Columns("Hoc_ky").ColumnName = "Học kỳ"
        dt.Columns("Xu_ly").ColumnName = "Hình thức xử lý"
        dt.Columns("So_sv").ColumnName = "Số sinh viên"
        dt.Columns("Da_xoa").ColumnName = "Đã xóa án"
        Return dt
    End Function

    Private Sub frmESS_TongHopKyLuat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Tieu_de
        Add_Namhoc(cmbNam_hoc)
        If mNam_hoc <> "" Then
            cmbNam_hoc.SelectedValue = mNam_hoc
            cmdTongHop_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub frmESS_TongHopKyLuat_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
    End Sub

    Private Sub cmdTongHop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTongHop.Click
        Try
            If cmbNam_hoc.Text = "" Then
                Thongbao("Bạn hãy chọn năm học !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            grdDanhSach.DataSource = Load_TongHop(cmbNam_hoc.Text)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim dt As DataTable = grdDanhSach.DataSource
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim frm As New frmESS_ReportView()
            frm.ShowDialog(Me.Name, dt, "", Tieu_de & " NĂM HỌC " & cmbNam_hoc.Text, "", "")
            frm.Dispose()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            If grdDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ExportToExcel(grdDanhSach)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
