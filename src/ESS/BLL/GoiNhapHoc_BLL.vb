Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>Enrolment fees of the candidates (frmESS_GoiNhapHoc_NopTien).</summary>
    Public Class GoiNhapHoc_BLL
        Private mNam_hoc As String = ""
        Private mID_sv As Integer
        Private mNam_nhap_hoc As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal Nam_hoc As String, ByVal ID_sv As Integer, ByVal Nam_nhap_hoc As Integer)
            mNam_hoc = Nam_hoc
            mID_sv = ID_sv
            mNam_nhap_hoc = Nam_nhap_hoc
        End Sub

        Public Sub New(ByVal ID_sv As Integer, ByVal Nam_nhap_hoc As Integer)
            mID_sv = ID_sv
            mNam_nhap_hoc = Nam_nhap_hoc
        End Sub

        ''' <summary>
        ''' Admitted candidates of the intake year with their enrolment receipt (collector in
        ''' nguoi_thu, amount in so_tien, school year in Nam_hoc), class (ID_lop, 0 if none) and an
        ''' unticked ChonSV column.
        ''' </summary>
        Public Function Load_HoSoSinhVien(ByVal Nam_nhap_hoc As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.SBD, hs.Ma_ho_so, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, hs.Tong_diem, hs.Ngay_nhap_hoc," &
                " b.Nguoi_thu AS nguoi_thu, b.So_tien AS so_tien, h.Ten_he, cn.Chuyen_nganh, IFNULL(hs.Dang_ky_hoc, 0) AS Dang_ky_hoc," &
                " hs.Da_nhap_truong, hs.ID_sv, IFNULL(d.ID_lop, 0) AS ID_lop, IFNULL(b.Nam_hoc, '') AS Nam_hoc, hs.UserName_tiep_nhan, 0 AS ChonSV" &
                " FROM STU_HoSoSinhVien hs" &
                " LEFT JOIN STU_BienLaiThu b ON b.ID_bien_lai = (SELECT MAX(x.ID_bien_lai) FROM STU_BienLaiThu x WHERE x.ID_sv = hs.ID_sv)" &
                " LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv" &
                " LEFT JOIN STU_He h ON h.ID_he = hs.ID_he" &
                " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
                " WHERE hs.Nam_nhap_hoc = @p0 AND (hs.Trung_tuyen = 1 OR hs.Da_nhap_truong = 1)" &
                " ORDER BY hs.SBD, hs.Ho_ten", Nam_nhap_hoc)
            Return FlagsAsBoolean(dt, "Dang_ky_hoc", "Da_nhap_truong", "ChonSV")
        End Function

        ''' <summary>The student's enrolment receipt (the latest one), 0 when there is none.</summary>
        Public Function GetID_bien_lai(ByVal ID_sv As Integer) As Integer
            Return CInt(UDB.ExecuteScalarP("SELECT IFNULL(MAX(ID_bien_lai), 0) FROM STU_BienLaiThu WHERE ID_sv = @p0", ID_sv))
        End Function

        ''' <summary>
        ''' Every fee type (STU_LoaiThuChi); Chon ticks those on the student's receipt, and So_tien
        ''' is the amount paid there, else the fee's amount.
        ''' </summary>
        Public Function KhoanNop(ByVal ID_sv As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT t.ID_thu_chi, t.Ten_thu_chi, IFNULL(ct.So_tien, IFNULL(t.So_tien, 0)) AS So_tien," &
                " ct.ID_thu_chi IS NOT NULL AS Chon, t.Khoan_thu_khac_nhap_hoc" &
                " FROM STU_LoaiThuChi t" &
                " LEFT JOIN STU_BienLaiThuChiTiet ct ON ct.ID_thu_chi = t.ID_thu_chi" &
                " AND ct.ID_bien_lai = (SELECT MAX(b.ID_bien_lai) FROM STU_BienLaiThu b WHERE b.ID_sv = @p0)" &
                " ORDER BY t.ID_thu_chi", ID_sv)
            Return FlagsAsBoolean(dt, "Chon", "Khoan_thu_khac_nhap_hoc")
        End Function

        ''' <summary>Cancels the registration: registered flag and receiver.</summary>
        Public Sub UpdateDangKyHoc(ByVal obj As GoiNhapHoc)
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Dang_ky_hoc = @p1, UserID_tiep_nhan = @p2, UserName_tiep_nhan = @p3 WHERE ID_sv = @p0",
                obj.ID_sv, obj.Dang_ky_hoc, obj.UserID_tiep_nhan, obj.UserName_tiep_nhan)
        End Sub

        ''' <summary>Deletes the candidate with the receipts, documents and class places recorded for it.</summary>
        Public Sub DeleteSinhVienDangKyHoc(ByVal ID_sv As Integer)
            UDB.ExecuteP("DELETE FROM STU_BienLaiThuChiTiet WHERE ID_bien_lai IN (SELECT ID_bien_lai FROM STU_BienLaiThu WHERE ID_sv = @p0)", ID_sv)
            UDB.ExecuteP("DELETE FROM STU_BienLaiThu WHERE ID_sv = @p0", ID_sv)
            UDB.ExecuteP("DELETE FROM STU_HoSoNop WHERE ID_sv = @p0", ID_sv)
            UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_sv = @p0", ID_sv)
            UDB.ExecuteP("DELETE FROM STU_HoSoSinhVien WHERE ID_sv = @p0", ID_sv)
        End Sub

        ''' <summary>
        ''' Fees paid at enrolment by the candidates of the intake year, per fee type: ID_thu_chi,
        ''' Ten_thu_chi, So_sv (students who paid it), Tong_tien (amount collected).
        ''' </summary>
        Public Function TongHop_KhoanNop(ByVal Nam_nhap_hoc As Integer) As DataTable
            Return UDB.SelectTableP("SELECT t.ID_thu_chi, t.Ten_thu_chi, COUNT(DISTINCT x.ID_sv) AS So_sv, IFNULL(SUM(x.So_tien), 0) AS Tong_tien" &
                " FROM STU_LoaiThuChi t LEFT JOIN (SELECT ct.ID_thu_chi, b.ID_sv, ct.So_tien FROM STU_BienLaiThuChiTiet ct" &
                " INNER JOIN STU_BienLaiThu b ON b.ID_bien_lai = ct.ID_bien_lai INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = b.ID_sv" &
                " WHERE hs.Nam_nhap_hoc = @p0) x ON x.ID_thu_chi = t.ID_thu_chi" &
                " GROUP BY t.ID_thu_chi, t.Ten_thu_chi ORDER BY t.ID_thu_chi", Nam_nhap_hoc)
        End Function
    End Class
End Namespace
