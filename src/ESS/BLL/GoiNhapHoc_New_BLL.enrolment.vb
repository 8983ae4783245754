Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>Members of the enrolment-call screen (frmGoiNhapHoc_New) and of the fee screen.</summary>
    Partial Public Class GoiNhapHoc_New_BLL

        ''' <summary>
        ''' Admitted candidates of the intake year (or already enrolled), sorted by SBD, with their
        ''' class (STU_DanhSach), level, trade and the flags the list filters on.
        ''' Nganh_tuyen_sinh is the trade's name; its ID is in ID_chuyen_nganh. Chuyen_nganh and Lop
        ''' repeat the trade and the class under the names the list report (rptDanhSachGoiNhapHoc) binds.
        ''' </summary>
        Public Function Load_DanhSach_NhapHoc(ByVal Nam_nhap_hoc As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.SBD, hs.Ma_ho_so, hs.Ma_sv, hs.Ho_ten," &
                " IF(IFNULL(hs.ID_gioi_tinh, 0) = 1, 'Nữ', 'Nam') AS Gioi_tinh, hs.Ngay_sinh, hs.Dia_chi_tt, hs.Tong_diem, l.Ten_lop," &
                " hs.Ngay_nhap_hoc, hs.UserName_tiep_nhan," &
                " EXISTS (SELECT 1 FROM STU_BienLaiThu b WHERE b.ID_sv = hs.ID_sv) AS Da_nop_tien," &
                " l.ID_lop IS NOT NULL AS Da_phan_lop, hs.Da_nhap_truong, IFNULL(hs.ID_gioi_tinh, 0) AS ID_gioi_tinh, l.ID_lop," &
                " hs.Nam_nhap_hoc, h.Ten_he, cn.Chuyen_nganh AS Nganh_tuyen_sinh, hs.Nganh_tuyen_sinh AS ID_chuyen_nganh, cn.Chuyen_nganh, l.Ten_lop AS Lop," &
                " hs.SV_ngoai_tinh, hs.ID_he, cn2.Chuyen_nganh AS Ten_nganh_NV2," &
                " IFNULL(hs.Nganh_tuyen_sinh_NV2 = hs.Nganh_tuyen_sinh, 0) AS NV2, hs.Diem1, hs.Diem2, hs.Diem3," &
                " IFNULL(hs.Dang_ky_hoc, 0) AS Dang_ky_hoc, IFNULL(hs.Khoi_thi, '') AS Khoi_thi" &
                " FROM STU_HoSoSinhVien hs" &
                " LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv" &
                " LEFT JOIN STU_Lop l ON l.ID_lop = d.ID_lop" &
                " LEFT JOIN STU_He h ON h.ID_he = hs.ID_he" &
                " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
                " LEFT JOIN STU_ChuyenNganh cn2 ON cn2.ID_chuyen_nganh = hs.Nganh_tuyen_sinh_NV2" &
                " WHERE hs.Nam_nhap_hoc = @p0 AND (hs.Trung_tuyen = 1 OR hs.Da_nhap_truong = 1)" &
                " ORDER BY hs.SBD, hs.Ho_ten", Nam_nhap_hoc)
            Return FlagsAsBoolean(dt, "Da_nop_tien", "Da_phan_lop", "Da_nhap_truong", "SV_ngoai_tinh", "NV2", "Dang_ky_hoc")
        End Function

        ''' <summary>Moves the student's class place to another class.</summary>
        Public Sub Update_DanhSach_NhapHoc(ByVal ID_sv As String, ByVal ID_lop As Integer)
            UDB.ExecuteP("UPDATE STU_DanhSach SET ID_lop = @p1 WHERE ID_sv = @p0", CInt(ID_sv), ID_lop)
        End Sub

        ''' <summary>Puts the student in the class (an existing place in that class is updated).</summary>
        Public Sub Insert_DanhSach(ByVal obj As DanhSach)
            UDB.ExecuteP("INSERT INTO STU_DanhSach (ID_sv, ID_lop, Mat_khau, Active, Da_tot_nghiep, Ngoai_ngan_sach) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)" &
                " ON DUPLICATE KEY UPDATE Mat_khau = @p2, Active = @p3, Da_tot_nghiep = @p4, Ngoai_ngan_sach = @p5",
                obj.ID_sv, obj.ID_lop, obj.Mat_khau, obj.Active, obj.Da_tot_nghiep, obj.Ngoai_ngan_sach)
        End Sub

        ''' <summary>Removes the student's place in the class.</summary>
        Public Sub Delete_DanhSach(ByVal ID_sv As Integer, ByVal ID_lop As Integer)
            UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_sv = @p0 AND ID_lop = @p1", ID_sv, ID_lop)
        End Sub

        ''' <summary>Records the enrolment of the candidate (STU_HoSoSinhVien).</summary>
        Public Sub Update_GoiNhapHoc(ByVal obj As GoiNhapHoc, ByVal ID_sv As Integer)
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Dang_ky_hoc = @p1, SV_ngoai_tinh = @p2, ID_gioi_tinh = @p3, SBD = @p4, Ho_ten = @p5," &
                " Ngay_sinh = @p6, Tong_diem = @p7, Khoi_thi = @p8, UserID_tiep_nhan = @p9, UserName_tiep_nhan = @p10," &
                " Nganh_tuyen_sinh = @p11, Ngay_nhap_hoc = @p12, Lop = @p13, Nam_nhap_hoc = @p14, Da_nhap_truong = @p15, ID_he = @p16" &
                " WHERE ID_sv = @p0",
                ID_sv, obj.Dang_ky_hoc, obj.SV_ngoai_tinh, obj.ID_gioi_tinh, obj.SBD, obj.Ho_ten,
                DateOrNull(obj.Ngay_sinh), IIf(obj.Tong_diem = "", DBNull.Value, Val(obj.Tong_diem)), obj.Khoi_thi,
                obj.UserID_tiep_nhan, obj.UserName_tiep_nhan,
                IIf(obj.Nganh_tuyen_sinh = "", DBNull.Value, Val(obj.Nganh_tuyen_sinh)), DateOrNull(obj.Ngay_nhap_hoc),
                obj.Lop, obj.Nam_nhap_hoc, obj.Da_nhap_truong, obj.ID_he)
        End Sub

        ''' <summary>Cancels the enrolment: registration, enrolled flag, receiver and class name.</summary>
        Public Sub UpdateDangKyHoc(ByVal obj As GoiNhapHoc, ByVal ID_sv As Integer)
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Dang_ky_hoc = @p1, Da_nhap_truong = @p2, UserID_tiep_nhan = @p3, UserName_tiep_nhan = @p4, Lop = @p5" &
                " WHERE ID_sv = @p0", ID_sv, obj.Dang_ky_hoc, obj.Da_nhap_truong, obj.UserID_tiep_nhan, obj.UserName_tiep_nhan, obj.Lop)
        End Sub

        ''' <summary>Whether the student already handed in that document.</summary>
        Public Function CheckExist_svHoSoNop(ByVal ID_sv As Integer, ByVal ID_giay_to As Integer) As Boolean
            Return New HoSoNop_BLL().CheckExist_svHoSoNop(ID_sv, ID_giay_to)
        End Function

        Public Sub Insert_HoSoNop(ByVal obj As HoSoNop)
            Call New HoSoNop_BLL().Insert_HoSoNop(obj)
        End Sub

        Public Sub Update_HoSoNop(ByVal obj As HoSoNop)
            UDB.ExecuteP("UPDATE STU_HoSoNop SET Ban_chinh = @p2, Ban_sao = @p3, Ghi_chu_nop = @p4 WHERE ID_sv = @p0 AND ID_giay_to = @p1",
                obj.ID_sv, obj.ID_giay_to, obj.Ban_chinh, obj.Ban_sao, obj.Ghi_chu_nop)
        End Sub

        Public Sub Delete_HoSoNop(ByVal ID_sv As Integer, ByVal ID_giay_to As Integer)
            Call New HoSoNop_BLL().Delete_HoSoNop(ID_sv, ID_giay_to)
        End Sub

        ''' <summary>Removes every document the student handed in.</summary>
        Public Sub Delete_HoSoNop(ByVal ID_sv As Integer)
            Call New HoSoNop_BLL().Delete_HoSoNop(ID_sv)
        End Sub

        ''' <summary>
        ''' One row with what the admission slip and the financial notice print: level, trade,
        ''' prior education (Doi_tuong_TS), identity, phones, parents, faculty and class.
        ''' </summary>
        Public Function InPhieu_NhapTruong(ByVal ID_sv As Integer) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ma_ho_so, hs.SBD, hs.Ho_ten, IF(IFNULL(hs.ID_gioi_tinh, 0) = 1, 'Nữ', 'Nam') AS Gioi_tinh," &
                " hs.Ngay_sinh, dt.Dan_toc, hs.Dia_chi_tt, hs.CMND, hs.Dienthoai_canhan AS Sdt, hs.Ho_ten_cha, hs.Ho_ten_me," &
                " hs.Dienthoai_canhan_cha AS Sdt_cha, hs.Nghe_nghiep_me AS Sdt_me, k.Ten_khoa, h.Ten_he, cn.Chuyen_nganh, hs.Doi_tuong_TS," &
                " hs.Nam_nhap_hoc, hs.Ngay_nhap_hoc, l.Ten_lop" &
                " FROM STU_HoSoSinhVien hs" &
                " LEFT JOIN STU_DanToc dt ON dt.ID_dan_toc = hs.ID_dan_toc" &
                " LEFT JOIN STU_He h ON h.ID_he = hs.ID_he" &
                " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
                " LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv" &
                " LEFT JOIN STU_Lop l ON l.ID_lop = d.ID_lop" &
                " LEFT JOIN STU_Khoa k ON k.ID_khoa = IFNULL(l.ID_khoa, hs.ID_chuyen_nganh)" &
                " WHERE hs.ID_sv = @p0", ID_sv)
        End Function

        ''' <summary>Capacity of the class (So_sv).</summary>
        Public Function Load_SoSV_Lop(ByVal ID_lop As Integer) As DataTable
            Return UDB.SelectTableP("SELECT IFNULL(So_sv, 0) AS So_sv FROM STU_Lop WHERE ID_lop = @p0", ID_lop)
        End Function

        ''' <summary>One row per student of the intake year already placed in the class of that name.</summary>
        Public Function Load_SoSV_DaNhapLop(ByVal Ten_lop As String, ByVal Nam As String) As DataTable
            Return UDB.SelectTableP("SELECT DISTINCT ds.ID_sv FROM STU_DanhSach ds INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv WHERE l.Ten_lop = @p0 AND hs.Nam_nhap_hoc = @p1", Ten_lop, Val(Nam))
        End Function

        ''' <summary>The document types of the intake year (Ten_giay_to), printed on the financial notice.</summary>
        Public Function Load_CacLoai_GiayTo(ByVal Nam As Integer) As DataTable
            Return UDB.SelectTableP("SELECT ID_giay_to, Ten_giay_to FROM STU_LoaiGiayTo WHERE Nam_nhap_hoc = @p0 ORDER BY ID_giay_to", Nam)
        End Function
    End Class
End Namespace
