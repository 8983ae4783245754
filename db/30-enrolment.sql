-- Procedures of the enrolment area: enrolment calls, documents handed in, fees
-- (frmGoiNhapHoc_New, frmDSSVNopTienChuaPhanLopTheoNam). The program passes the parameters by
-- position. Loc_he_tuyen_sinh and STU_TongHop_TuyenSinh, which frmGoiNhapHoc_New also calls,
-- are in 30-admissions.sql.

DELIMITER $$

-- Candidates of the intake year and level for the check-list of documents handed in
-- (frmGoiNhapHoc_New.4.vb, "Danh sách hồ sơ nộp"); the screen adds one column T<ID_giay_to> per
-- document type.
DROP PROCEDURE IF EXISTS STU_HoSoNop_LoadSV$$
CREATE PROCEDURE STU_HoSoNop_LoadSV(IN p_Nam_nhap_hoc INT, IN p_ID_he INT)
BEGIN
    SELECT hs.ID_sv, hs.Ma_ho_so, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh
    FROM STU_HoSoSinhVien hs
    WHERE hs.Nam_nhap_hoc = p_Nam_nhap_hoc AND hs.ID_he = p_ID_he
      AND (hs.Trung_tuyen = 1 OR hs.Da_nhap_truong = 1)
    ORDER BY hs.SBD, hs.Ho_ten;
END$$

-- Enrolled students of the year who come from lower secondary school (prior education 3, 11,
-- 12 = THCS), for the list of the supplementary upper-secondary course (rpt_DanhSachHeBoTucNghe,
-- grouped by Trinh_do).
DROP PROCEDURE IF EXISTS STU_Load_DanhSach_NhapHoc_THCS$$
CREATE PROCEDURE STU_Load_DanhSach_NhapHoc_THCS(IN p_Nam INT)
BEGIN
    SELECT TRIM(LEFT(TRIM(hs.Ho_ten), CHAR_LENGTH(TRIM(hs.Ho_ten)) - CHAR_LENGTH(SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1)))) AS Ho_dem,
           SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1) AS Ten,
           hs.Ngay_sinh, hs.Dia_chi_tt, IF(IFNULL(hs.ID_gioi_tinh, 0) = 1, 'Nữ', 'Nam') AS Gioi_tinh,
           dt.Dan_toc, t.Ten_tinh, IFNULL(l.Ten_lop, hs.Lop) AS Ten_lop, IFNULL(td.Ten_trinh_do, '') AS Trinh_do
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_DanToc dt ON dt.ID_dan_toc = hs.ID_dan_toc
    LEFT JOIN STU_Tinh t ON t.ID_tinh = hs.ID_tinh_tt
    LEFT JOIN STU_TrinhDoDaoTao td ON td.ID_trinh_do = hs.Doi_tuong_TS
    LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = d.ID_lop
    WHERE hs.Nam_nhap_hoc = p_Nam AND hs.Da_nhap_truong = 1 AND hs.Doi_tuong_TS IN (3, 11, 12)
    ORDER BY Trinh_do, Ten_lop, Ten, Ho_dem;
END$$

-- Enrolled students of the year, by level, trade and name (rpt_DanhSach_NhapHoc_New).
DROP PROCEDURE IF EXISTS STU_DanhSach_NhapHoc_New$$
CREATE PROCEDURE STU_DanhSach_NhapHoc_New(IN p_Nam INT)
BEGIN
    SELECT hs.ID_sv, hs.Ma_sv, hs.Ma_ho_so, hs.Ho_ten, hs.Ngay_sinh, IF(IFNULL(hs.ID_gioi_tinh, 0) = 1, 'Nữ', 'Nam') AS Gioi_tinh,
           h.Ten_he, cn.Chuyen_nganh, IFNULL(l.Ten_lop, hs.Lop) AS Ten_lop, hs.Dia_chi_tt, hs.Ngay_nhap_hoc
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_He h ON h.ID_he = hs.ID_he
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh
    LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = d.ID_lop
    WHERE hs.Nam_nhap_hoc = p_Nam AND hs.Da_nhap_truong = 1
    ORDER BY h.Sap_xep, h.Ten_he, cn.Chuyen_nganh, SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten;
END$$

-- One row per enrolled student of the year with faculty (of the class, else the faculty
-- recorded at admission), trade, sex, ethnicity, level and prior education (Trinh_do), counted
-- by frmGoiNhapHoc_New into STU_ThongKe_SiSo_He_Khoa_Nghe / STU_ThongKe_SiSo_He_Nghe.
DROP PROCEDURE IF EXISTS STU_Load_DanhSach_TongHop$$
CREATE PROCEDURE STU_Load_DanhSach_TongHop(IN p_Nam_nhap_hoc INT)
BEGIN
    SELECT hs.ID_sv, IFNULL(k.Ten_khoa, '') AS Ten_khoa, IFNULL(cn.Chuyen_nganh, '') AS Chuyen_nganh,
           IFNULL(hs.ID_gioi_tinh, 0) AS ID_gioi_tinh, hs.ID_dan_toc, hs.ID_he, IFNULL(hs.Doi_tuong_TS, 0) AS Trinh_do
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh
    LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = d.ID_lop
    LEFT JOIN STU_Khoa k ON k.ID_khoa = IFNULL(l.ID_khoa, hs.ID_chuyen_nganh)
    WHERE hs.Nam_nhap_hoc = p_Nam_nhap_hoc AND hs.Da_nhap_truong = 1 AND hs.ID_he > 0
    ORDER BY Ten_khoa, Chuyen_nganh;
END$$

-- Students who paid the enrolment fees in the school year ("yyyy-yyyy" of the receipt) but
-- have no class yet (frmDSSVNopTienChuaPhanLopTheoNam).
DROP PROCEDURE IF EXISTS STU_LoadSinhVienChuaPhanLop_TheoNam$$
CREATE PROCEDURE STU_LoadSinhVienChuaPhanLop_TheoNam(IN p_NamHoc VARCHAR(9))
BEGIN
    SELECT hs.ID_sv AS ID_Sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, cn.Chuyen_nganh AS Nganh_tuyen_sinh,
           IF(IFNULL(hs.ID_gioi_tinh, 0) = 1, 'Nữ', 'Nam') AS Gioi_tinh
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh
    WHERE EXISTS (SELECT 1 FROM STU_BienLaiThu b WHERE b.ID_sv = hs.ID_sv AND b.Nam_hoc = p_NamHoc)
      AND NOT EXISTS (SELECT 1 FROM STU_DanhSach ds WHERE ds.ID_sv = hs.ID_sv AND ds.ID_lop > 0)
    ORDER BY cn.Chuyen_nganh, SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten;
END$$

DELIMITER ;
