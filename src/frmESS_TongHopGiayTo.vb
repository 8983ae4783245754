' Builds a report of missing enrolment documents, filtered by education system and enrolment year.
' On load, both combo boxes are bound and the `loaded` flag is set. The document-type list is then
' filled through the same query that either combo's change handler runs. The print button collects
' the checked document types from that list and passes them, with both combo values, to
' `Giay_To_Thieu_Toan_Truong`. The resulting view feeds the report.
Imports ESS.BLL

Imports DevExpress.XtraEditors
Imports ESS.Library
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Public Class frmESS_TongHopGiayTo
    ''' <summary>
    ''' Holds the table behind lbGiayTo and is replaced whenever either combo changes.
    ''' </summary>
    Dim dt As DataTable = Nothing
    Dim cls As New ESS.BLL.BLL.DanhMuc_BLL
    ''' <summary>
    ''' Stays False while the combos are being bound, so their SelectedIndexChanged handlers skip
    ''' querying before both combos have a SelectedValue.
    ''' </summary>
    Dim loaded As Boolean = False
    Private Sub frmESS_TongHopGiayTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dtHe As DataTable
            dtHe = cls.DanhMuc_Load("STU_He", "ID_he", "Ten_he")
            cmbHe.DataSource = dtHe
            cmbHe.DisplayMember = "Ten_he"
            cmbHe.ValueMember = "ID_he"
            cmbHe.SelectedIndex = 0

            ' Load nam nhap hoc
            Dim dtNamnhaphoc As DataTable
            dtNamnhaphoc = cls.DanhMuc_Load("SELECT DISTINCT Nam_nhap_hoc,Nam_nhap_hoc AS ID_nam_nhap_hoc FROM STU_HoSoSinhVien WHERE Nam_nhap_hoc<>0 AND Nam_nhap_hoc IS NOT NULL ORDER BY Nam_nhap_hoc ASC")

            cmbNamNhapHoc.DataSource = dtNamnhaphoc
            cmbNamNhapHoc.DisplayMember = "Nam_nhap_hoc"
            cmbNamNhapHoc.ValueMember = "ID_nam_nhap_hoc"
            cmbNamNhapHoc.SelectedIndex = 0
            loaded = True
            ' Fills the document list once both combos are ready; an exception thrown there is
            ' caught by the Catch below.
            cmbHe_SelectedIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ID As String = ""
        Dim ten As String = ""
        ' Column 0 of each selected row becomes an ID and column 2 a name, each prefixed by a
        ' comma: IDs 3 and 5 give ",3,5", and no selection gives "".
        For Each lb As DataRowView In lbGiayTo.SelectedItems
            ID &= "," & lb(0).ToString
            ten &= "," & lb(2).ToString
        Next
        Dim dt As DataTable = Nothing
        Dim obj As New ESS.BLL.BLL.GiayToNhapHoc_BLL
        ' The year is parsed from the combo's displayed text, not its SelectedValue.
        dt = obj.Giay_To_Thieu_Toan_Truong(ID, Convert.ToInt32(cmbNamNhapHoc.Text), CInt(cmbHe.SelectedValue))
        Cursor = Cursors.WaitCursor
        Dim rpt As New rpt_DanhSachThieuGiayTo_ToanTruong(dt.DefaultView, ten, cmbHe.Text, cmbNamNhapHoc.Text)
        rpt.Name = "rpt_DanhSachThieuGiayTo_ToanTruong"
        PrintXtraReport_v2(rpt)
        Cursor = Cursors.Default

    End Sub

    Private Sub cmbNamNhapHoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNamNhapHoc.SelectedIndexChanged
        Try
            If Not loaded Then Return
            ' Identical to the query in cmbHe_SelectedIndexChanged, so either combo refreshes the
            ' list the same way.
            dt = cls.DanhMuc_Load("SELECT * FROM STU_LoaiGiayTo WHERE Nam_nhap_hoc = " & cmbNamNhapHoc.SelectedValue.ToString & " AND ID_he =" & cmbHe.SelectedValue.ToString & "")
            lbGiayTo.DataSource = dt
            lbGiayTo.DisplayMember = "Ten_giay_to"
            lbGiayTo.ValueMember = "ID_giay_to"
        Catch ex As Exception
            ' Rethrows to the caller rather than showing a message here.
            Throw ex
        End Try

    End Sub

    Private Sub cmbHe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHe.SelectedIndexChanged
        Try
            If Not loaded Then Return
            dt = cls.DanhMuc_Load("SELECT * FROM STU_LoaiGiayTo WHERE Nam_nhap_hoc = " & cmbNamNhapHoc.SelectedValue.ToString & " AND ID_he =" & cmbHe.SelectedValue.ToString & "")
            lbGiayTo.DataSource = dt
            lbGiayTo.DisplayMember = "Ten_giay_to"
            lbGiayTo.ValueMember = "ID_giay_to"
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
