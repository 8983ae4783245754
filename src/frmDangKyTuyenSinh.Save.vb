Option Strict Off
Imports ESS.BLL.BLL
Imports HoSoAnhBLL = ESS.BLL.BLL.HoSoAnhBLL
Imports ESS.Entity.Entity
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports ESS.Library
Imports HoSoMienHocBLL = ESS.BLL.BLL.HoSoMienHocBLL
Imports System.IO

Partial Public Class frmDangKyTuyenSinh
    Inherits System.Windows.Forms.Form

    Private Sub Fill_Data_Duyet()
        Add_Nam(cmbNam)
        Dim tu_Bll As New ESS.BLL.BLL.TUYENSINH_BLL
        Dim tble As DataTable = tu_Bll.Load_HoSo_SinhVien_Duyet(mID_sv)

        If tble.Rows.Count = 0 Then Exit Sub
        With tble
            txtNguoi_tiep_nhan.Text = .Rows(0)("UserName_tiep_nhan").ToString
            txtMa_ho_so.Text = .Rows(0)("Ma_ho_so").ToString
            txtHo_ten.Text = .Rows(0)("Ho_ten").ToString
            cmbID_Noi_sinh.SelectedValue = .Rows(0)("ID_tinh_tt")
            txtCMND.Text = .Rows(0)("CMND").ToString
            txtNoiCap.Text = .Rows(0)("Noi_Cap").ToString
            cmbNoiCap.Text = .Rows(0)("Noi_Cap").ToString
            cbId_he.SelectedValue = .Rows(0)("Id_he")
            If .Rows(0)("Ngay_cap").ToString.Trim <> "" Then dtmNgay_cap.Value = .Rows(0)("Ngay_cap")
            If .Rows(0)("Ngay_vao_doan").ToString.Trim <> "" Then dtmNgay_doan.Value = .Rows(0)("Ngay_vao_doan")
            If .Rows(0)("Ngay_vao_dang").ToString.Trim <> "" Then dtmNgay_dang.Value = .Rows(0)("Ngay_vao_dang")

            If .Rows(0)("Ngay_sinh").ToString.Trim <> "" Then dtmNgay_sinh.Value = .Rows(0)("Ngay_sinh")
            If .Rows(0)("ID_dan_toc").ToString.Trim <> "" Then cmbDan_toc.SelectedValue = .Rows(0)("ID_dan_toc")

            txtDia_chi.Text = .Rows(0)("Dia_chi_tt").ToString
            txtDia_chi_ns.Text = .Rows(0)("Dia_chi_ns").ToString
            If .Rows(0)("ID_tinh_tt").ToString.Trim <> "" Then
                cmbID_tinh.SelectedValue = .Rows(0)("ID_tinh_tt")
                FillCombo(cmbID_huyen, "SELECT ID_huyen,Ten_huyen FROM STU_HUYEN where ID_tinh='" & cmbID_tinh.SelectedValue & "'")
            End If
            If .Rows(0)("ID_huyen_tt").ToString.Trim <> "" Then
                cmbID_huyen.SelectedValue = .Rows(0)("ID_huyen_tt")
                FillCombo(txtPhuong, "SELECT ID_Xa,Xa_phuong FROM STU_XAPHUONG where ID_huyen='" & cmbID_huyen.SelectedValue & "'")
                FillCombo(cmbXa, "SELECT ID_Xa,Xa_phuong FROM STU_XAPHUONG where ID_huyen='" & cmbID_huyen.SelectedValue & "'")
            End If
            If .Rows(0)("Xa_phuong_tt").ToString.Trim <> "" Then
                txtPhuong.Text = .Rows(0)("Xa_phuong_tt").ToString
                cmbXa.SelectedValue = .Rows(0)("Xa_phuong_tt")
            End If

            If .Rows(0)("ID_tinh_ns").ToString.Trim <> "" Then
                cmbID_Noi_sinh.SelectedValue = .Rows(0)("ID_tinh_ns")
                FillCombo(cmbID_huyen_ns, "SELECT ID_huyen,Ten_huyen FROM STU_HUYEN where ID_tinh='" & cmbID_Noi_sinh.SelectedValue & "'")
            End If
            If .Rows(0)("ID_huyen_ns").ToString.Trim <> "" Then
                cmbID_huyen_ns.SelectedValue = .Rows(0)("ID_huyen_ns")
                FillCombo(txtPhuong, "SELECT ID_Xa,Xa_phuong FROM STU_XAPHUONG where ID_huyen='" & cmbID_huyen_ns.SelectedValue & "'")
                FillCombo(cmbXa_ns, "SELECT ID_Xa,Xa_phuong FROM STU_XAPHUONG where ID_huyen='" & cmbID_huyen_ns.SelectedValue & "'")
            End If
            If .Rows(0)("Xa_phuong_ns").ToString.Trim <> "" Then
                txtPhuong.Text = .Rows(0)("Xa_phuong_ns").ToString
                cmbXa_ns.SelectedValue = .Rows(0)("Xa_phuong_ns")
            End If

            If .Rows(0)("ID_gioi_tinh") = 0 Then
                optNam.Checked = True
                optNu.Checked = False
            ElseIf .Rows(0)("ID_gioi_tinh") = 1 Then
                optNam.Checked = False
                optNu.Checked = True
            End If
            If .Rows(0)("Co_so") = 0 Then
                ckbCo_so.Checked = False
            ElseIf .Rows(0)("Co_so") = 1 Then
                ckbCo_so.Checked = True
            End If

            If .Rows(0)("ID_chuyen_nganh").ToString.Trim <> "" Then cmbID_khoa.SelectedValue = .Rows(0)("ID_chuyen_nganh")
            If .Rows(0)("Nganh_tuyen_sinh").ToString.Trim <> "" Then cmbID_nganh.SelectedValue = .Rows(0)("Nganh_tuyen_sinh")
            If .Rows(0)("Nganh_tuyen_sinh_NV2").ToString.Trim <> "" Then cmbId_nganh_NV2.SelectedValue = .Rows(0)("Nganh_tuyen_sinh_NV2")

            If .Rows(0)("Xa_phuong_tt").ToString.Trim <> "" Then cmbXa.SelectedValue = .Rows(0)("Xa_phuong_tt")
            If .Rows(0)("Xa_phuong_ns").ToString.Trim <> "" Then cmbXa_ns.SelectedValue = .Rows(0)("Xa_phuong_ns")
            If .Rows(0)("ID_doi_tuong_TS").ToString.Trim <> "" Then cmbID_doi_tuong_TS.SelectedValue = .Rows(0)("ID_doi_tuong_TS")
            If .Rows(0)("ID_khu_vuc_TS").ToString.Trim <> "" Then cmbID_khu_vuc.SelectedValue = .Rows(0)("ID_khu_vuc_TS")

            If .Rows(0)("ID_dan_toc").ToString.Trim <> "" Then cmbDan_toc.SelectedValue = .Rows(0)("ID_dan_toc")
            txtTen_truong_THPT.Text = .Rows(0)("Ten_truong_THPT").ToString
            txtDia_chi_THPT.Text = .Rows(0)("Dia_chi_THPT").ToString

            txtToan.Text = .Rows(0)("Diem1").ToString
            txtLy.Text = .Rows(0)("Diem2").ToString
            txtHoa.Text = .Rows(0)("Diem3").ToString
            txtM4.Text = .Rows(0)("Diem4").ToString

            txtDienThoaiCaNhan.Text = .Rows(0)("Dienthoai_canhan").ToString
            txtDia_chi.Text = .Rows(0)("Dia_chi_tt").ToString
            txtDia_chi_ns.Text = .Rows(0)("Dia_chi_ns").ToString
            txtEmail.Text = .Rows(0)("Email").ToString
            cmbNam.Text = .Rows(0)("Nam_nhap_hoc").ToString
            cmbGiao_vien.Text = .Rows(0)("Nguoi_gioi_thieu").ToString
            Try 'Nguon_du_lieu
                cmdNguon_du_lieu.SelectedIndex = .Rows(0)("Nguon_du_lieu").ToString
            Catch ex As Exception

            End Try

            txtDia_chi_bao_tin.Text = .Rows(0)("Dia_chi_bao_tin").ToString
            dtpNgay_dang_ky.Text = .Rows(0)("Ngay_dang_ky").ToString
            txtGhiChu.Text = .Rows(0)("Ghi_chu").ToString
            txtHT_cha.Text = .Rows(0)("Ho_ten_cha").ToString
            txtHT_me.Text = .Rows(0)("Ho_ten_me").ToString
            txtSDT_cha.Text = .Rows(0)("Nghe_nghiep_cha").ToString
            txtSDT_Me.Text = .Rows(0)("Nghe_nghiep_me").ToString
            If IsNumeric(.Rows(0)("Doi_tuong_TS")) Then txtDoi_tuong_TS.SelectedValue = .Rows(0)("Doi_tuong_TS")
            txtTong_diem_TN.Text = .Rows(0)("Tong_diem_TN").ToString
            txtDiem_quy_doi_TN.Text = .Rows(0)("Diem_quy_doi_TN").ToString
            cmbNamTN.Text = .Rows(0)("Nam_tot_nghiep").ToString
            If .Rows(0)("Giay_chung_nhan") = False Then ckBan_Sao.Checked = False
            If .Rows(0)("Ton_giao").ToString <> "" Then txtTonGiao.Text = .Rows(0)("Ton_giao").ToString
            Try 'Dang_ki_hoc_toi
                If .Rows(0)("Dang_ki_hoc_toi") = True Then
                    ckbDangkihoctoi.Checked = True
                ElseIf .Rows(0)("Dang_ki_hoc_toi") = False Then
                    ckbDangkihoctoi.Checked = False
                End If
            Catch ex As Exception

            End Try
            Try 'Ảnh
                Dim memoryStream As New System.IO.MemoryStream()
                Dim img() As Byte
                img = IIf(IsDBNull(.Rows(0)("Anh")), memoryStream.GetBuffer, .Rows(0)("Anh"))
                Dim memStream As New System.IO.MemoryStream(img)
                Dim srcImage As Image = Image.FromStream(memStream)
                pcAnh.Image = srcImage
            Catch ex As Exception

            End Try
        End With
    End Sub

    Sub Insert_Mahs(ByVal ma As String)
        ESS.Machine.UDB.ExecuteScalar("Insert into STU_MAHOSO(Ma_ho_so,Nam,ID_he,ID_chuyen_nganh) " &
                                        "Values ('" & ma.Replace("'", "''") & "'," & CInt(cmbNam.Text).ToString() & "," & cbId_he.SelectedValue & ", " & cmbID_nganh.SelectedValue & ")")
    End Sub

    Private Sub cmdSave_Click_1(sender As Object, e As EventArgs) Handles cmdSave.Click
        Dim v As Boolean = False
        Dim ret As Integer
        Dim hoso As HoSo
        Dim rt As Integer

        Dim BLLHoSoNop As New ESS.BLL.BLL.GoiNhapHoc_New_BLL

        If v OrElse mdlMsg.Thongbao("Bạn có chắc chắn muốn lưu không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) <> MsgBoxResult.Yes Then
            ret = 0
        Else
            ret = 1
        End If
        If ret <> 0 Then
            v = True
        ElseIf Not v Then
            Exit Sub
        End If

        hoso = New HoSo
        If mID_sv > 0 Then
            If checkValidate() Then
                getData(hoso)
                If txtHoa.Text.Trim = "" Or txtLy.Text.Trim = "" Or txtToan.Text.Trim = "" Then
                    Dim tmp As Boolean = False
                    If tmp OrElse mdlMsg.Thongbao("Thiếu thông tin điểm TBCM, bạn có muốn lưu không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) <> MsgBoxResult.Yes Then
                        rt = 0
                    Else
                        rt = 1
                    End If
                    If rt <> 0 Then
                        tmp = True
                    ElseIf Not tmp Then
                        Exit Sub
                    End If
                End If

                If mNotTemp Then
                    hoso.Ma_sv = hoso.Ma_ho_so
                    TS_BLL.Update_HoSo_Duyet(hoso, mID_sv)
                Else
                    TS_BLL.Update_HoSo_Duyet(hoso, mID_sv)
                    If mMa_ho_so.Trim = txtMa_ho_so.Text.Trim Then
                    Else
                        Insert_Mahs(txtMa_ho_so.Text.TrimEnd)
                    End If
                End If
                Luu_GiayTo(mID_sv)
                mdlMsg.Thongbao("Lưu hồ sơ thành công", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            End If
        Else
            If checkValidate() Then
L1:
                sinh_ma()
                getData(hoso)
                Dim result As Integer
                result = TS_BLL.Insert_HoSoTemp_TuyenSinh_TiepNhan(hoso)
                If (result <= 0) Then
                    GoTo L1
                Else
                    Insert_Mahs(txtMa_ho_so.Text.ToString)
                    mdlMsg.Thongbao("Lưu hồ sơ thành công", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)

                    ResetTextBox()
                End If

                Luu_GiayTo(result)
                grcGiayTo.DataSource = LoadGiayTo()

                ResetTextBox()
                sinh_ma()
                cmbID_khoa.SelectedIndex = -1
                cmbID_nganh.SelectedIndex = -1
            End If
        End If

    End Sub

    ''' <summary>Saves the ticked documents of the student and removes the unticked ones.</summary>
    Private Sub Luu_GiayTo(ByVal result As Integer)
        Dim BLLHoSoNop As New ESS.BLL.BLL.GoiNhapHoc_New_BLL
        Dim objHoSoNop As New HoSoNop
        Dim dtview As DataView = New DataView
        dtview = grvGiayTo.DataSource
        If dtview.Count > 0 Then
            Dim irow As Integer
            For irow = 0 To dtview.Count - 1
                If CBool(dtview(irow)("Chon1")) Then
                    objHoSoNop.ID_sv = result
                    objHoSoNop.ID_giay_to = CInt(dtview(irow)("ID_giay_to"))
                    objHoSoNop.Ban_chinh = CBool(dtview(irow)("Ban_chinh"))
                    objHoSoNop.Ban_sao = CBool(dtview(irow)("Ban_sao").ToString)
                    objHoSoNop.Ghi_chu_nop = dtview(irow)("Ghi_chu_nop").ToString
                    If Not BLLHoSoNop.CheckExist_svHoSoNop(result, CInt(dtview(irow)("ID_giay_to"))) Then
                        BLLHoSoNop.Insert_HoSoNop(objHoSoNop)
                    Else
                        BLLHoSoNop.Update_HoSoNop(objHoSoNop)
                    End If
                Else
                    BLLHoSoNop.Delete_HoSoNop(result, CInt(dtview(irow)("ID_giay_to")))
                End If
            Next
        End If
    End Sub

    Private Sub cmdExit_Click_1(sender As Object, e As EventArgs) Handles cmdExit.Click
        mID_sv = -1
        Me.Close()
    End Sub

    Private Sub cmbID_tinh_SelectedIndexChanged_1(sender As Object, e As EventArgs)

        If Not Loader Then Exit Sub
        If cmbID_tinh.Text.Trim <> "" Then
            Dim dtab As DataTable = ESS.Machine.UDB.SelectTable("SELECT ID_huyen,Ten_huyen FROM STU_HUYEN WHERE ID_tinh='" & cmbID_tinh.SelectedValue & "'  ORDER BY Ten_huyen ASC")
            cmbID_huyen.DataSource = dtab
            cmbID_huyen.DisplayMember = "Ten_huyen"
            cmbID_huyen.ValueMember = "ID_huyen"
            cmbID_huyen.SelectedIndex = -1
        End If
    End Sub

    Private Sub cmbID_nganh_hoc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbID_khoa.SelectedIndexChanged
        sinh_ma()

        Try
            Dim id_Khoa As Integer = cmbID_khoa.SelectedValue
            Dim id_he As Integer = cbId_he.SelectedValue

            Dim lenh = "Select cn.ID_chuyen_nganh , cn.Chuyen_nganh From STU_ChuyenNganh cn , STU_Khoa_ChuyenNganh kcn Where cn.ID_chuyen_nganh = kcn.ID_chuyen_nganh And kcn.ID_khoa =" + CStr(id_Khoa) + " And kcn.ID_he = " + CStr(id_he) + " ORDER BY cn.Chuyen_nganh"
            Dim dtable As DataTable = ESS.Machine.UDB.SelectTable(lenh)
            mdlCommon.FillCombo(cmbID_nganh, dtable)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub btThemXaPhuong_Click(sender As Object, e As EventArgs) Handles btThemXaPhuong.Click
        Dim f As New frmESS_DMXaPhuong
        f.Show()

    End Sub

    Private Sub cmbID_huyen_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim cmd As Object

        If Not Loader Then Exit Sub
        If cmbID_huyen.SelectedValue IsNot Nothing Then

            cmd = "select * from stu_xaphuong where id_huyen='" & cmbID_huyen.SelectedValue.ToString() & "'"
            Dim tblPhuong As DataTable = ESS.Machine.UDB.SelectTable(cmd)
            Call FillCombo(txtPhuong, tblPhuong.DefaultView, "ID_xa", "Xa_phuong")

        End If
    End Sub

    Sub Huyen_changed()

        Dim cmd As Object

        If Not Loader Then Exit Sub
        If cmbID_huyen.SelectedValue IsNot Nothing Then

            cmd = "select * from stu_xaphuong where id_huyen='" & cmbID_huyen.SelectedValue.ToString() & "'"
            Dim tblPhuong As DataTable = ESS.Machine.UDB.SelectTable(cmd)
            Call FillCombo(txtPhuong, tblPhuong.DefaultView, "ID_xa", "Xa_phuong")

        End If
    End Sub

End Class
