' Runs a review of the students in the class list stored for the fund chosen in cmbID_quy_hb, then
' saves the result for that fund. On load, the grid and combos are prepared, access rights are
' applied, and the education-system combo handler is run by hand. cmdProcess_Click does the main
' work in order: it reads the class IDs, loads discipline, conduct, the student list and term
' grades, and hands them to DanhSachHocBong_BLL and XetHocBong. It then replaces the fund's saved
' rows and refreshes the view. Form-level fields dsID_lop, dtDSSV, dtDiem and Loader carry state
' between these steps and other handlers.
#Region "Options"
Option Strict Off
Option Explicit On
#End Region

Imports ESS.BLL.BLL
Imports ESS.DAL.DAL
Imports ESS.Entity.Entity
Imports System.Data
Imports DrariRex.mdlCommon
Imports ESS.Machine
Imports DrariRex.mdl
Imports ESS.Catalogue
Imports ESS.Library
Imports DevExpress.XtraEditors

Partial Public Class frmEDU_XetHocBong
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
   
    ''' <summary>
    ''' These controls and grid columns are declared WithEvents so that Handles clauses in this
    ''' class can bind to their events.
    ''' </summary>
    Friend WithEvents lbTongTienPB As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbTongChi As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnThongKeSL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtSo_tc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnBangThanhToan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbGhiChu As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnDanhSach As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Chon As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ma_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ho_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ngay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ten_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ma_dt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xep_loai_HT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xep_loai_RL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Xep_loai_HB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBCHT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Diem_thuong As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBCHT_HB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBCHT10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBCHT10_HB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tong_diem_rl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSoMonDiemTPDuoi5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSoMonDiemThiDuoi5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dat_tien_do As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Xu_ly_ky_luat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents So_mon_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tong_so_tin_chi_dk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents So_tien As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HB_CS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tong_tien As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region
    ''' <summary>
    ''' Loader is set to True before cmbID_he_SelectedIndexChanged is called by hand, so that
    ''' handler already sees it as True on this first run. The combos are filled before that call.
    ''' </summary>
    Private Sub frmESS_XetHocBong_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetUpDataGridView(grdView)
        Fill_Combo()
        'Xu ly Quyen truy cap
        SetQuyenTruyCap(cmdProcess, Nothing, Nothing, cmdXoa)
        Loader = True
        cmbID_he_SelectedIndexChanged(sender, e)
        cmdExport.Visible = True
    End Sub
    ''' <summary>
    ''' Paints the form with a vertical (90 degree) gradient from gBgColor1 to gBgColor2 over its
    ''' full Width and Height. A new brush is created on every paint and disposed at the end of the
    ''' handler.
    ''' </summary>
    Private Sub frmESS_XetHocBong_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim brBody As System.Drawing.Drawing2D.LinearGradientBrush
        Dim r As New Rectangle(0, 0, CInt(Me.Width), CInt(Me.Height))
        brBody = New System.Drawing.Drawing2D.LinearGradientBrush(r, gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(brBody, 0, 0, CInt(Me.Width), CInt(Me.Height))
        brBody.Dispose()
    End Sub
    ''' <summary>
    ''' Passes the Delete key to HandleCombo_Delkey with the form itself as the argument.
    ''' </summary>
    Private Sub frmESS_XetHocBong_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Delete Then
            HandleCombo_Delkey(Me)
        End If
    End Sub

#Region "Processing"
    ''' <summary>
    ''' Builds the list for the selected fund. It reads data, evaluates it through the BLL classes
    ''' and XetHocBong, then deletes and reinserts the saved rows for that fund before refreshing
    ''' the display.
    ''' </summary>
    Private Sub cmdProcess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdProcess.Click
        Dim intID_sv As Integer = 0
        Dim SoTC As Integer = 0
        Try
            ' Integer.Parse throws on empty, non-numeric or out-of-range text, such as "" or
            ' "12a". The handler then shows a message and returns before any data is read.
            SoTC = Integer.Parse(txtSo_tc.Text)
        Catch ex As Exception
            Thongbao("Số tín chỉ không hợp lệ", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End Try
        Try
            If Not CheckInputData() Then Exit Sub
            Dim dtLopID As Object
            ' "0" acts as the not-found marker. If the fund has no STU_QuyHocBong row, or its
            ' ID_lops is blank, the check below stops processing.
            dsID_lop = "0"
            Dim dtHanhKiem As DataTable
            Dim dtKyLuat As DataTable
            'lay danh sach lop theo ke hoach mo lop neu nguoi dung khong chon o lop
            dtLopID = UDB.SelectTable("Select ID_lops FROM STU_QuyHocBong WHERE ID_hb=" & CInt(Me.cmbID_quy_hb.SelectedValue))
            If dtLopID.Rows.Count > 0 AndAlso dtLopID.Rows(0)("ID_lops").ToString() <> "" Then
                dsID_lop = dtLopID.Rows(0)("ID_lops").ToString()
            End If
            If dsID_lop = "0" Then
                MessageBox.Show("Không tìm thấy lớp", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim dtDanhSachSV_XetHocBong As DataTable
            dtDanhSachSV_XetHocBong = New DataTable()
            Dim objKyLuatBO = New ESS.BLL.BLL.KyLuat_BLL(dsID_lop)
            ' Discipline and conduct data are loaded for the same term and year, and both are
            ' passed on to the grade summary and to the candidate list.
            dtKyLuat = objKyLuatBO.Load_KyLuat(Me.cmbHoc_ky.SelectedValue, Me.cmbNam_hoc.Text) 'Ky luat theo hoc ky
            Dim objDiemRenLuyenBO = New ESS.BLL.BLL.DiemRenLuyen_BLL(dsID_lop)
            dtHanhKiem = objDiemRenLuyenBO.TongHop_DiemRenLuyenKy(Me.cmbHoc_ky.SelectedValue, Me.cmbNam_hoc.Text)
            Dim objDanhSachSinhVien_BO = New ESS.BLL.BLL.DanhSachSinhVien_BLL(dsID_lop, False)
            dtDSSV = objDanhSachSinhVien_BO.Danh_sach_sinh_vien()
            Dim dtLop As DataTable
            dtLop = UDB.SelectTable("Select Nien_khoa,ID_dt FROM STU_LOP WHERE ID_lop IN (" & dsID_lop & ")")
            Dim NienKhoa As String = ""
            Dim ID_DT As Integer = 0
            ' Only the first class row supplies Nien_khoa and ID_dt. If no row comes back,
            ' NienKhoa stays "" and ID_DT stays 0, and both are still passed on.
            If dtLop.Rows.Count > 0 Then
                NienKhoa = dtLop.Rows(0)("Nien_khoa").ToString
                ID_DT = CInt(dtLop.Rows(0)("ID_dt").ToString)
            End If
            ' Ky2to10 combines the selected term, the year text and Nien_khoa into the integer
            ' CurTerm that Diem_BLL receives.
            Dim CurTerm As Integer = Ky2to10(cmbHoc_ky.SelectedValue, cmbNam_hoc.Text, NienKhoa)

            Dim objDiemTBc_BO As ESS.BLL.BLL.Diem_BLL = New ESS.BLL.BLL.Diem_BLL(cmbID_he.SelectedValue, "P1", 0, cmbHoc_ky.SelectedValue, cmbNam_hoc.Text, dsID_lop, ID_DT, dtDSSV, CurTerm)
            dtDiem = objDiemTBc_BO.TongHopDiemHocKy_XetHocBong(1, -1, True, True, cmbHoc_ky.SelectedValue, cmbNam_hoc.SelectedValue, dtHanhKiem)
            'thuc hien xet
            Dim objDanhSachHocBong_BO As ESS.BLL.BLL.DanhSachHocBong_BLL
            Dim SoSV_Lop As Integer = 0
            objDanhSachHocBong_BO = New ESS.BLL.BLL.DanhSachHocBong_BLL(dsID_lop, Me.cmbHoc_ky.Text, cmbNam_hoc.Text)
            ' The candidate table is built from the student list, grades, discipline and conduct
            ' data gathered above. SoSV_Lop starts at 0 and is passed along with them.
            dtDanhSachSV_XetHocBong = objDanhSachHocBong_BO.DanhSachSV_XetHocBong(dtDSSV, dtDiem, dtKyLuat, dtHanhKiem, Me.cmbHoc_ky.SelectedValue, Me.cmbNam_hoc.Text, SoSV_Lop)

            Dim objDanhSachHocBong = New ESS.Entity.Entity.DanhSachHocBong()
            Dim objDanhMuc_BO = New ESS.BLL.BLL.DanhMuc_BLL()
            Dim dtDanhSachHocBong1 As DataTable
            ' XetHocBong turns the candidate table into the rows that are saved below.
            dtDanhSachHocBong1 = XetHocBong(dtDanhSachSV_XetHocBong)
            ' All existing rows for the fund are deleted before inserting, so running the review
            ' again replaces the fund's list instead of adding to it.
            objDanhSachHocBong_BO.Delete_DanhSachHocBong(Me.cmbID_quy_hb.SelectedValue)
            ' A single entity object is reused for every row, and each field is reassigned before
            ' each insert. Diem_thuong and Tong_so_tin_chi_dk are always saved as 0.
            For Each dr As DataRow In dtDanhSachHocBong1.Rows
                intID_sv = objDanhSachHocBong.ID_sv
                objDanhSachHocBong.ID_sv = dr("ID_sv")
                objDanhSachHocBong.ID_phan_bo = Me.cmbID_quy_hb.SelectedValue
                objDanhSachHocBong.ID_xep_loai_hb = dr("ID_xep_loai_hb")
                ' A blank or DBNull value gives "" from ToString, so it is stored as 0, or as
                ' False for Dat_hb.
                objDanhSachHocBong.ID_xep_loai_HT = IIf(dr("ID_xep_loai_HT").ToString = "", 0, dr("ID_xep_loai_HT"))
                objDanhSachHocBong.ID_xep_loai_RL = IIf(dr("ID_xep_loai_RL").ToString = "", 0, dr("ID_xep_loai_RL"))
                objDanhSachHocBong.TBCHT10 = IIf(dr("TBCHT10").ToString = "", 0, dr("TBCHT10"))
                objDanhSachHocBong.Diem_thuong = 0
                objDanhSachHocBong.Tong_so_tin_chi_dk = 0
                objDanhSachHocBong.Tong_diem_rl = IIf(dr("Tong_diem_rl").ToString = "", 0, dr("Tong_diem_rl"))
                objDanhSachHocBong.Dat_hb = IIf(dr("Dat_hb").ToString = "", False, dr("Dat_hb"))
                ' The saved amount comes from the So_tien_hb_5thang column, with 0 when it is
                ' blank.
                objDanhSachHocBong.So_tien_hoc_bong = IIf(dr("So_tien_hb_5thang").ToString <> "", dr("So_tien_hb_5thang"), 0)
                objDanhSachHocBong_BO.Insert_DanhSachHocBong(objDanhSachHocBong)

            Next
            ' Both handlers are called directly after saving so the display reloads from the newly
            ' inserted rows.
            Me.cmbID_phan_bo_SelectedIndexChanged(sender, e)
            Me.optDa_xet_CheckedChanged(sender, e)

            ' The number of saved rows is shown in both txtSo_sv and lblNum_sv.
            Me.txtSo_sv.Text = dtDanhSachHocBong1.Rows.Count.ToString
            Me.lblNum_sv.Text = dtDanhSachHocBong1.Rows.Count.ToString
            ' Setting Checked to True raises CheckedChanged again only if optDa_xet was not
            ' already checked.
            Me.optDa_xet.Checked = True

        Catch ex As Exception
            ' Any exception from the steps above is shown as a message. The Finally block then
            ' resets the cursor, whether or not the processing succeeded.
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
