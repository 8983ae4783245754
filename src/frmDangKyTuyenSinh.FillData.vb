' Loads one student's admission record from the business layer and copies its first row into the
' registration form's controls. The address combos depend on one another, so each list is filled
' only after the combo it depends on has been given its value. Blank optional columns are skipped,
' which leaves those controls at their current values. The stored photo is decoded last.
Imports System.IO

Partial Public Class frmDangKyTuyenSinh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the year combo first, then fills the rest of the form from the record for mID_sv. It
    ''' returns early when no row is found.
    ''' </summary>
    Private Sub Fill_Data()
        Add_Nam(cmbNam)

        Dim _tuyensinh_bll As New ESS.BLL.BLL.TUYENSINH_BLL
        Dim dt_hoso As DataTable = _tuyensinh_bll.Load_HoSo_SinhVien(mID_sv)
        ' With no matching row, only the year list has been filled and every other control keeps
        ' its default.
        If dt_hoso.Rows.Count = 0 Then Exit Sub

        txtNguoi_tiep_nhan.Text = dt_hoso.Rows(0)("UserName_tiep_nhan").ToString
        txtMa_ho_so.Text = dt_hoso.Rows(0)("Ma_ho_so").ToString
        txtHo_ten.Text = dt_hoso.Rows(0)("Ho_ten").ToString
        cmbID_Noi_sinh.SelectedValue = dt_hoso.Rows(0)("ID_tinh_ns")
        txtCMND.Text = dt_hoso.Rows(0)("CMND").ToString
        cmbNoiCap.Text = dt_hoso.Rows(0)("Noi_Cap").ToString
        cbId_he.SelectedValue = dt_hoso.Rows(0)("Id_he").ToString
        If Not dt_hoso.Rows(0)("Ngay_cap").ToString.Trim = "" Then dtmNgay_cap.Value = CDate(dt_hoso.Rows(0)("Ngay_cap"))
        If Not dt_hoso.Rows(0)("Ngay_vao_doan").ToString.Trim = "" Then dtmNgay_doan.Value = CDate(dt_hoso.Rows(0)("Ngay_vao_doan"))
        If Not dt_hoso.Rows(0)("Ngay_vao_dang").ToString.Trim = "" Then dtmNgay_dang.Value = CDate(dt_hoso.Rows(0)("Ngay_vao_dang"))
        If Not dt_hoso.Rows(0)("Ngay_sinh").ToString.Trim = "" Then dtmNgay_sinh.Value = CDate(dt_hoso.Rows(0)("Ngay_sinh"))
        If Not dt_hoso.Rows(0)("ID_dan_toc").ToString.Trim = "" Then cmbDan_toc.SelectedValue = dt_hoso.Rows(0)("ID_dan_toc")
        txtDia_chi.Text = dt_hoso.Rows(0)("Dia_chi_tt").ToString
        If Not dt_hoso.Rows(0)("ID_tinh_tt").ToString.Trim = "" Then
            cmbID_tinh.SelectedValue = dt_hoso.Rows(0)("ID_tinh_tt")
            ' The district list is queried with the province value that was just selected, so the
            ' province must be set before this call.
            FillCombo(cmbID_huyen, "SELECT ID_huyen,Ten_huyen FROM STU_HUYEN where ID_tinh='" + cmbID_tinh.SelectedValue + "'")
        End If
        If Not dt_hoso.Rows(0)("ID_huyen_tt").ToString.Trim = "" Then
            cmbID_huyen.SelectedValue = dt_hoso.Rows(0)("ID_huyen_tt")
            ' Both the ward combos are filled with the selected district's wards, so the ward
            ' selection further down can find its value.
            FillCombo(txtPhuong, "SELECT ID_Xa,Xa_phuong FROM STU_XAPHUONG where ID_huyen='" + cmbID_huyen.SelectedValue + "'")
            FillCombo(cmbXa, "SELECT ID_Xa,Xa_phuong FROM STU_XAPHUONG where ID_huyen='" + cmbID_huyen.SelectedValue + "'")
        End If
        If Not dt_hoso.Rows(0)("Xa_phuong_tt").ToString.Trim = "" Then cmbXa.SelectedValue = CInt(dt_hoso.Rows(0)("Xa_phuong_tt"))
        ' A value of 0 checks optNam and 1 checks optNu. Any other value leaves both option
        ' buttons unchanged.
        If dt_hoso.Rows(0)("ID_gioi_tinh") = 0 Then
            optNam.Checked = True : optNu.Checked = False
        ElseIf dt_hoso.Rows(0)("ID_gioi_tinh") = 1 Then
            optNam.Checked = False : optNu.Checked = True
        End If
        If Not dt_hoso.Rows(0)("ID_chuyen_nganh").ToString.Trim = "" Then cmbID_khoa.SelectedValue = dt_hoso.Rows(0)("ID_chuyen_nganh")
        If Not dt_hoso.Rows(0)("Nganh_tuyen_sinh").ToString.Trim = "" Then cmbID_nganh.SelectedValue = dt_hoso.Rows(0)("Nganh_tuyen_sinh")
        If Not dt_hoso.Rows(0)("Nganh_tuyen_sinh_NV2").ToString.Trim = "" Then cmbId_nganh_NV2.SelectedValue = dt_hoso.Rows(0)("Nganh_tuyen_sinh_NV2")
        If Not dt_hoso.Rows(0)("Xa_phuong_tt").ToString.Trim = "" Then cmbXa.SelectedValue = dt_hoso.Rows(0)("Xa_phuong_tt")
        If Not dt_hoso.Rows(0)("ID_doi_tuong_TS").ToString.Trim = "" Then cmbID_doi_tuong_TS.SelectedValue = dt_hoso.Rows(0)("ID_doi_tuong_TS")
        If Not dt_hoso.Rows(0)("ID_dan_toc").ToString.Trim = "" Then cmbDan_toc.SelectedValue = dt_hoso.Rows(0)("ID_dan_toc")
        txtTen_truong_THPT.Text = dt_hoso.Rows(0)("Ten_truong_THPT").ToString
        txtDia_chi_THPT.Text = dt_hoso.Rows(0)("Dia_chi_THPT").ToString
        txtToan.Text = dt_hoso.Rows(0)("Diem1").ToString
        txtLy.Text = dt_hoso.Rows(0)("Diem2").ToString
        txtHoa.Text = dt_hoso.Rows(0)("Diem3").ToString
        txtM4.Text = dt_hoso.Rows(0)("Diem4").ToString
        txtDienThoaiCaNhan.Text = dt_hoso.Rows(0)("Dienthoai_canhan").ToString
        txtDia_chi.Text = dt_hoso.Rows(0)("Dia_chi_tt").ToString
        txtEmail.Text = dt_hoso.Rows(0)("Email").ToString
        cmbNam.Text = dt_hoso.Rows(0)("Nam_nhap_hoc").ToString
        ' The stored number is used as a list position, so "2" selects the third item in
        ' cmdNguon_du_lieu.
        cmdNguon_du_lieu.SelectedIndex = CInt(dt_hoso.Rows(0)("Nguon_du_lieu").ToString)
        txtDia_chi_bao_tin.Text = dt_hoso.Rows(0)("Dia_chi_bao_tin").ToString
        dtpNgay_dang_ky.Text = dt_hoso.Rows(0)("Ngay_dang_ky").ToString
        txtGhiChu.Text = dt_hoso.Rows(0)("Ghi_chu").ToString
        txtHT_cha.Text = dt_hoso.Rows(0)("Ho_ten_cha").ToString
        txtHT_me.Text = dt_hoso.Rows(0)("Ho_ten_me").ToString
        txtSDT_cha.Text = dt_hoso.Rows(0)("Nghe_nghiep_cha").ToString
        txtSDT_Me.Text = dt_hoso.Rows(0)("Nghe_nghiep_me").ToString
        ' The IsNumeric test means a non-numeric value leaves the current selection in place.
        If IsNumeric(dt_hoso.Rows(0)("Doi_tuong_TS")) Then txtDoi_tuong_TS.SelectedValue = dt_hoso.Rows(0)("Doi_tuong_TS")
        txtTong_diem_TN.Text = dt_hoso.Rows(0)("Tong_diem_TN").ToString
        txtDiem_quy_doi_TN.Text = dt_hoso.Rows(0)("Diem_quy_doi_TN").ToString
        cmbNamTN.Text = dt_hoso.Rows(0)("Nam_tot_nghiep").ToString
        ' Only a False value changes the checkbox. True leaves ckBan_Sao as it already was.
        If dt_hoso.Rows(0)("Giay_chung_nhan") = False Then
            ckBan_Sao.Checked = False
        End If
        If dt_hoso.Rows(0)("Dang_ki_hoc_toi") = True Then
            ckbDangkihoctoi.Checked = True
        ElseIf dt_hoso.Rows(0)("Dang_ki_hoc_toi") = False Then
            ckbDangkihoctoi.Checked = False
        End If
        ' This replaces the receiver name set earlier from UserName_tiep_nhan, so Nguoi_tiep_nhan
        ' is the value shown.
        txtNguoi_tiep_nhan.Text = dt_hoso.Rows(0)("Nguoi_tiep_nhan").ToString
        Try
            Dim ms As New MemoryStream
            ' IIf evaluates both branches. When Anh is DBNull, the zero-length buffer of the new
            ' stream is chosen instead.
            Dim img() As Byte = CType(IIf(IsDBNull(dt_hoso.Rows(0)("Anh")), ms.GetBuffer(), dt_hoso.Rows(0)("Anh")), Byte())
            ms = New MemoryStream(img)
            ' An empty or undecodable image makes FromStream throw. The handler then leaves pcAnh
            ' with whatever image it already showed.
            pcAnh.Image = Image.FromStream(ms)
        Catch ex As Exception

        End Try
    End Sub
End Class
