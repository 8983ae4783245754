-- Classes, class assignment, student lists, class officers and head counts (area D).
-- Procedures called by Lop_BLL, DanhSachSinhVien_BLL, DanhSach_BLL, HoSo_BLL, PhanLop_BLL,
-- CanBoLop_BLL, TongHopThongKe_BLL and by frmESS_ThongKeSiSo_New / frmESS_CanBoLopList.
-- Inside a procedure a parameter shadows a column of the same name, so columns are qualified.

SET NAMES utf8mb4;

-- Credit classes (lớp tín chỉ) of a term and their students (frmESS_DanhSachSinhVienLopTinChi).
CREATE TABLE IF NOT EXISTS STU_LopTinChi (
    ID_lop_tc   INT AUTO_INCREMENT PRIMARY KEY,
    Ten_lop_tc  VARCHAR(50)  NOT NULL DEFAULT '',
    Ten_mon_hoc VARCHAR(200) NOT NULL DEFAULT '',
    Hoc_ky      INT          NOT NULL,
    Nam_hoc     VARCHAR(9)   NOT NULL,
    KEY IX_STU_LopTinChi_Ky (Nam_hoc, Hoc_ky)
);

CREATE TABLE IF NOT EXISTS STU_LopTinChi_SinhVien (
    ID_lop_tc INT NOT NULL,
    ID_sv     INT NOT NULL,
    PRIMARY KEY (ID_lop_tc, ID_sv)
);

DELIMITER $$

-- Classes of a comma-separated ID list; Dang_hoc = 1 keeps those still studying (Ra_truong = 0).
-- Ordered by level, intake, trade and name (the class tree needs that order).
DROP PROCEDURE IF EXISTS STU_Lop_Load $$
CREATE PROCEDURE STU_Lop_Load(IN ID_lops TEXT, IN Dang_hoc INT)
BEGIN
    SELECT l.ID_lop, l.ID_he, COALESCE(h.Ten_he, '') AS Ten_he,
           l.ID_khoa, COALESCE(k.Ten_khoa, '') AS Ten_khoa,
           l.Khoa_hoc, COALESCE(l.ID_nganh, 0) AS ID_nganh,
           l.ID_chuyen_nganh, COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh,
           COALESCE(l.Nien_khoa, '') AS Nien_khoa, l.Ten_lop,
           COALESCE(l.So_sv, 0) AS So_sv, COALESCE(l.Tinh_chat, 0) AS Tinh_chat,
           CAST(l.Lop_hanh_chinh AS SIGNED) AS Lop_hanh_chinh,
           CAST(l.Lop_chuyen_nganh AS SIGNED) AS Lop_chuyen_nganh,
           COALESCE(l.Ho_ten_gv, '') AS Ho_ten_gv, COALESCE(l.Dien_thoai, '') AS Dien_thoai,
           COALESCE(l.Email, '') AS Email, COALESCE(l.Dienthoai_khoa, '') AS Dienthoai_khoa,
           COALESCE(l.Tu_thang, '') AS Tu_thang, COALESCE(l.Den_thang, '') AS Den_thang,
           l.Ra_truong, COALESCE(l.ID_dt, 0) AS ID_dt
    FROM STU_Lop l
    LEFT JOIN STU_He h ON h.ID_he = l.ID_he
    LEFT JOIN STU_Khoa k ON k.ID_khoa = l.ID_khoa
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh
    WHERE FIND_IN_SET(l.ID_lop, REPLACE(ID_lops, ' ', '')) > 0
      AND (Dang_hoc = 0 OR l.Ra_truong = 0)
    ORDER BY l.ID_he, l.Khoa_hoc, l.ID_chuyen_nganh, l.Ten_lop;
END $$

DROP PROCEDURE IF EXISTS STU_Lop_CheckExist $$
CREATE PROCEDURE STU_Lop_CheckExist(IN Ten_lop VARCHAR(20), IN ID_khoa INT, IN Khoa_hoc INT, IN ID_chuyen_nganh INT)
BEGIN
    SELECT COUNT(*) AS So_lop
    FROM STU_Lop l
    WHERE l.Ten_lop = Ten_lop AND l.ID_khoa = ID_khoa AND l.Khoa_hoc = Khoa_hoc
      AND l.ID_chuyen_nganh = ID_chuyen_nganh;
END $$

-- Adds a class (its major follows the trade) and gives the user who adds it access to it.
DROP PROCEDURE IF EXISTS STU_Lop_Insert $$
CREATE PROCEDURE STU_Lop_Insert(IN ID_lop INT, IN ID_he INT, IN ID_khoa INT, IN Khoa_hoc INT,
    IN ID_chuyen_nganh INT, IN Nien_khoa VARCHAR(9), IN Ten_lop VARCHAR(20), IN So_sv INT,
    IN Tinh_chat INT, IN Lop_chuyen_nganh INT, IN Lop_hanh_chinh INT, IN Ho_ten_gv VARCHAR(200),
    IN Dien_thoai VARCHAR(200), IN Email VARCHAR(200), IN Dienthoai_khoa VARCHAR(200),
    IN Tu_thang VARCHAR(20), IN Den_thang VARCHAR(20), IN UserID INT)
BEGIN
    DECLARE vID INT;
    INSERT INTO STU_Lop (ID_he, ID_khoa, Khoa_hoc, ID_nganh, ID_chuyen_nganh, Nien_khoa, Ten_lop,
        So_sv, Tinh_chat, Lop_chuyen_nganh, Lop_hanh_chinh, Ho_ten_gv, Dien_thoai, Email,
        Dienthoai_khoa, Tu_thang, Den_thang, Ra_truong)
    VALUES (ID_he, ID_khoa, Khoa_hoc,
        (SELECT cn.ID_nganh FROM STU_ChuyenNganh cn WHERE cn.ID_chuyen_nganh = ID_chuyen_nganh),
        ID_chuyen_nganh, Nien_khoa, Ten_lop, So_sv, Tinh_chat, Lop_chuyen_nganh, Lop_hanh_chinh,
        Ho_ten_gv, Dien_thoai, Email, Dienthoai_khoa, Tu_thang, Den_thang, 0);
    SET vID = LAST_INSERT_ID();
    IF UserID > 0 THEN
        INSERT IGNORE INTO SYS_NguoiDung_Lop (UserID, ID_lop) VALUES (UserID, vID);
    END IF;
    SELECT vID AS ID_lop;
END $$

DROP PROCEDURE IF EXISTS STU_Lop_Update $$
CREATE PROCEDURE STU_Lop_Update(IN ID_lop INT, IN ID_he INT, IN ID_khoa INT, IN Khoa_hoc INT,
    IN ID_chuyen_nganh INT, IN Nien_khoa VARCHAR(9), IN Ten_lop VARCHAR(20), IN So_sv INT,
    IN Tinh_chat INT, IN Lop_chuyen_nganh INT, IN Lop_hanh_chinh INT, IN Ho_ten_gv VARCHAR(200),
    IN Dien_thoai VARCHAR(200), IN Email VARCHAR(200), IN Dienthoai_khoa VARCHAR(200),
    IN Tu_thang VARCHAR(20), IN Den_thang VARCHAR(20), IN UserID INT)
BEGIN
    UPDATE STU_Lop l
    SET l.ID_he = ID_he, l.ID_khoa = ID_khoa, l.Khoa_hoc = Khoa_hoc,
        l.ID_nganh = (SELECT cn.ID_nganh FROM STU_ChuyenNganh cn WHERE cn.ID_chuyen_nganh = ID_chuyen_nganh),
        l.ID_chuyen_nganh = ID_chuyen_nganh, l.Nien_khoa = Nien_khoa, l.Ten_lop = Ten_lop,
        l.So_sv = So_sv, l.Tinh_chat = Tinh_chat, l.Lop_chuyen_nganh = Lop_chuyen_nganh,
        l.Lop_hanh_chinh = Lop_hanh_chinh, l.Ho_ten_gv = Ho_ten_gv, l.Dien_thoai = Dien_thoai,
        l.Email = Email, l.Dienthoai_khoa = Dienthoai_khoa, l.Tu_thang = Tu_thang, l.Den_thang = Den_thang
    WHERE l.ID_lop = ID_lop;
END $$

DROP PROCEDURE IF EXISTS STU_Lop_Delete $$
CREATE PROCEDURE STU_Lop_Delete(IN ID_lop INT)
BEGIN
    DELETE FROM SYS_NguoiDung_Lop WHERE SYS_NguoiDung_Lop.ID_lop = ID_lop;
    DELETE FROM STU_Lop WHERE STU_Lop.ID_lop = ID_lop;
END $$

DROP PROCEDURE IF EXISTS STU_Lop_UpdateRaTruong $$
CREATE PROCEDURE STU_Lop_UpdateRaTruong(IN ID_lop INT, IN Ra_truong INT)
BEGIN
    UPDATE STU_Lop l SET l.Ra_truong = Ra_truong WHERE l.ID_lop = ID_lop;
END $$

-- Students of a comma-separated list of classes, by class and given name.
DROP PROCEDURE IF EXISTS STU_DanhSachSinhVien_Load $$
CREATE PROCEDURE STU_DanhSachSinhVien_Load(IN ID_lops TEXT)
BEGIN
    SELECT hs.ID_sv, COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           hs.ID_gioi_tinh, COALESCE(gt.Gioi_tinh, '') AS Gioi_tinh,
           hs.ID_dan_toc, hs.Ton_giao, hs.Dia_chi_tt, hs.Dienthoai_canhan, hs.Email,
           hs.ID_doi_tuong_TS, hs.ID_doi_tuong_TC, hs.Nam_nhap_hoc,
           ds.ID_lop, l.Ten_lop, l.Khoa_hoc, l.Nien_khoa, l.ID_he, l.ID_khoa, l.ID_chuyen_nganh,
           ds.Active, ds.Da_tot_nghiep, ds.Ngoai_ngan_sach
    FROM STU_DanhSach ds
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv
    JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    LEFT JOIN STU_GioiTinh gt ON gt.ID_gioi_tinh = hs.ID_gioi_tinh
    WHERE FIND_IN_SET(ds.ID_lop, REPLACE(ID_lops, ' ', '')) > 0
    ORDER BY l.Ten_lop, SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten;
END $$

-- A student's place in a class.
DROP PROCEDURE IF EXISTS STU_DanhSach_Insert $$
CREATE PROCEDURE STU_DanhSach_Insert(IN ID_sv INT, IN ID_lop INT, IN Active INT, IN Da_tot_nghiep INT)
BEGIN
    INSERT INTO STU_DanhSach (ID_sv, ID_lop, Active, Da_tot_nghiep)
    VALUES (ID_sv, ID_lop, Active, Da_tot_nghiep)
    ON DUPLICATE KEY UPDATE Active = VALUES(Active), Da_tot_nghiep = VALUES(Da_tot_nghiep);
END $$

-- Deletes a student's record with its class places, officer roles and handed-in documents.
DROP PROCEDURE IF EXISTS STU_HoSo_Delete $$
CREATE PROCEDURE STU_HoSo_Delete(IN ID_sv INT)
BEGIN
    DELETE FROM STU_DanhSach WHERE STU_DanhSach.ID_sv = ID_sv;
    DELETE FROM STU_CanBoLop WHERE STU_CanBoLop.ID_sv = ID_sv;
    DELETE FROM STU_HoSoNop WHERE STU_HoSoNop.ID_sv = ID_sv;
    DELETE FROM STU_HoSoSinhVien WHERE STU_HoSoSinhVien.ID_sv = ID_sv;
END $$

-- Students not in any class: of the level ID_he when > 0, of the intake year Nam_nhap_hoc
-- when > 0; Loai_NV2 = 1 leaves out those with a second-choice trade.
DROP PROCEDURE IF EXISTS STU_PhanLop_DanhSachChuaPhanLop $$
CREATE PROCEDURE STU_PhanLop_DanhSachChuaPhanLop(IN ID_he INT, IN Nam_nhap_hoc INT, IN Loai_NV2 INT)
BEGIN
    SELECT hs.ID_sv, COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           COALESCE(cn.Chuyen_nganh, '') AS Nganh_tuyen_sinh,
           COALESCE(cn.Chuyen_nganh, '') AS ChuyenNganhTT,
           COALESCE(hs.SBD, '') AS SBD, COALESCE(hs.Lop, '') AS Lop,
           COALESCE(h.Ten_he, '') AS Ten_he, hs.ID_he, hs.ID_gioi_tinh,
           COALESCE(hs.Khoi_thi, '') AS Khoi_thi, hs.Tong_diem,
           COALESCE(hs.Dang_ky_hoc, 0) AS Dang_ky_hoc, hs.Nam_nhap_hoc,
           CAST(NULL AS SIGNED) AS ID_LOP, CAST(NULL AS CHAR(20)) AS Ten_lop
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh
    LEFT JOIN STU_He h ON h.ID_he = hs.ID_he
    WHERE NOT EXISTS (SELECT 1 FROM STU_DanhSach ds WHERE ds.ID_sv = hs.ID_sv AND ds.ID_lop > 0)
      AND (ID_he <= 0 OR hs.ID_he = ID_he)
      AND (Nam_nhap_hoc <= 0 OR hs.Nam_nhap_hoc = Nam_nhap_hoc)
      AND (Loai_NV2 = 0 OR COALESCE(hs.Nganh_tuyen_sinh_NV2, 0) <= 0)
    ORDER BY hs.Ho_ten;
END $$

-- Class officers of a comma-separated list of classes.
DROP PROCEDURE IF EXISTS STU_CanBoLop_Load $$
CREATE PROCEDURE STU_CanBoLop_Load(IN ID_lops TEXT)
BEGIN
    SELECT hs.ID_sv, COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop,
           COALESCE(cd.Chuc_danh, '') AS Chuc_danh, COALESCE(cdk.Chuc_danh, '') AS Chuc_danh_kiem,
           cb.Nam_bat_dau, cb.ID_chuc_danh, COALESCE(cb.ID_chuc_danh_kiem, 0) AS ID_chuc_danh_kiem
    FROM STU_CanBoLop cb
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = cb.ID_sv
    JOIN STU_DanhSach ds ON ds.ID_sv = cb.ID_sv
    JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    LEFT JOIN STU_ChucDanh cd ON cd.ID_chuc_danh = cb.ID_chuc_danh
    LEFT JOIN STU_ChucDanh cdk ON cdk.ID_chuc_danh = cb.ID_chuc_danh_kiem
    WHERE FIND_IN_SET(ds.ID_lop, REPLACE(ID_lops, ' ', '')) > 0
    ORDER BY l.Ten_lop, cb.ID_chuc_danh, hs.Ho_ten;
END $$

DROP PROCEDURE IF EXISTS STU_ChucDanh_Load $$
CREATE PROCEDURE STU_ChucDanh_Load()
BEGIN
    SELECT cd.ID_chuc_danh, cd.Chuc_danh FROM STU_ChucDanh cd ORDER BY cd.ID_chuc_danh;
END $$

DROP PROCEDURE IF EXISTS STU_CanBoLop_Insert $$
CREATE PROCEDURE STU_CanBoLop_Insert(IN ID_sv INT, IN Nam_bat_dau INT, IN ID_chuc_danh INT, IN ID_chuc_danh_kiem INT)
BEGIN
    INSERT INTO STU_CanBoLop (ID_sv, Nam_bat_dau, ID_chuc_danh, ID_chuc_danh_kiem)
    VALUES (ID_sv, Nam_bat_dau, ID_chuc_danh, NULLIF(ID_chuc_danh_kiem, 0))
    ON DUPLICATE KEY UPDATE ID_chuc_danh_kiem = VALUES(ID_chuc_danh_kiem);
END $$

-- Replaces every role of the student with the one given.
DROP PROCEDURE IF EXISTS STU_CanBoLop_Update $$
CREATE PROCEDURE STU_CanBoLop_Update(IN ID_sv INT, IN Nam_bat_dau INT, IN ID_chuc_danh INT, IN ID_chuc_danh_kiem INT)
BEGIN
    DELETE FROM STU_CanBoLop WHERE STU_CanBoLop.ID_sv = ID_sv;
    INSERT INTO STU_CanBoLop (ID_sv, Nam_bat_dau, ID_chuc_danh, ID_chuc_danh_kiem)
    VALUES (ID_sv, Nam_bat_dau, ID_chuc_danh, NULLIF(ID_chuc_danh_kiem, 0));
END $$

DROP PROCEDURE IF EXISTS STU_CanBoLop_Delete $$
CREATE PROCEDURE STU_CanBoLop_Delete(IN ID_sv INT, IN Nam_bat_dau INT, IN ID_chuc_danh INT)
BEGIN
    DELETE FROM STU_CanBoLop
    WHERE STU_CanBoLop.ID_sv = ID_sv AND STU_CanBoLop.Nam_bat_dau = Nam_bat_dau
      AND STU_CanBoLop.ID_chuc_danh = ID_chuc_danh;
END $$

-- Officers of every class still studying (rpt_ThongKeCanBoLop).
DROP PROCEDURE IF EXISTS STU_ThongKeCanBoLop $$
CREATE PROCEDURE STU_ThongKeCanBoLop()
BEGIN
    SELECT l.Ten_lop, COALESCE(k.Ten_khoa, '') AS Ten_khoa, l.Khoa_hoc,
           COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           COALESCE(cd.Chuc_danh, '') AS Chuc_danh, COALESCE(cdk.Chuc_danh, '') AS Chuc_danh_kiem,
           cb.Nam_bat_dau
    FROM STU_CanBoLop cb
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = cb.ID_sv
    JOIN STU_DanhSach ds ON ds.ID_sv = cb.ID_sv
    JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    LEFT JOIN STU_Khoa k ON k.ID_khoa = l.ID_khoa
    LEFT JOIN STU_ChucDanh cd ON cd.ID_chuc_danh = cb.ID_chuc_danh
    LEFT JOIN STU_ChucDanh cdk ON cdk.ID_chuc_danh = cb.ID_chuc_danh_kiem
    WHERE l.Ra_truong = 0
    ORDER BY l.Ten_lop, cb.ID_chuc_danh, hs.Ho_ten;
END $$

-- Head count per class still studying (frmESS_ThongKeSiSoSinhVien).
DROP PROCEDURE IF EXISTS STU_ThongKeSiSo $$
CREATE PROCEDURE STU_ThongKeSiSo()
BEGIN
    SELECT l.Khoa_hoc, l.ID_he, COALESCE(h.Ten_he, '') AS Ten_he,
           l.ID_khoa, COALESCE(k.Ten_khoa, '') AS Ten_khoa,
           l.ID_chuyen_nganh, COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh, l.Ten_lop,
           CAST(COUNT(hs.ID_sv) AS SIGNED) AS Si_so,
           CAST(SUM(CASE WHEN hs.ID_gioi_tinh = 0 THEN 1 ELSE 0 END) AS SIGNED) AS Nam,
           CAST(SUM(CASE WHEN hs.ID_gioi_tinh = 1 THEN 1 ELSE 0 END) AS SIGNED) AS Nu
    FROM STU_Lop l
    LEFT JOIN STU_He h ON h.ID_he = l.ID_he
    LEFT JOIN STU_Khoa k ON k.ID_khoa = l.ID_khoa
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh
    LEFT JOIN STU_DanhSach ds ON ds.ID_lop = l.ID_lop AND ds.Active = 1
    LEFT JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv
    WHERE l.Ra_truong = 0
    GROUP BY l.ID_lop, l.Khoa_hoc, l.ID_he, h.Ten_he, l.ID_khoa, k.Ten_khoa, l.ID_chuyen_nganh, cn.Chuyen_nganh, l.Ten_lop
    ORDER BY l.Khoa_hoc, h.Ten_he, k.Ten_khoa, l.Ten_lop;
END $$

-- One row per student in a class on the given day (entered on or before it), with what the
-- head-count screen counts: level, faculty, intake, trade, class, sex, ethnicity, religion.
DROP PROCEDURE IF EXISTS STU_ThongKeDSSV $$
CREATE PROCEDURE STU_ThongKeDSSV(IN Ngay_tong_hop DATE)
BEGIN
    SELECT hs.ID_sv, l.Ra_truong, l.ID_he, COALESCE(h.Ten_he, '') AS Ten_he,
           l.ID_khoa, COALESCE(k.Ten_khoa, '') AS Ten_khoa, l.Khoa_hoc,
           l.ID_chuyen_nganh, COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh,
           l.ID_lop, l.Ten_lop, hs.ID_gioi_tinh, hs.ID_dan_toc, COALESCE(hs.Ton_giao, '') AS Ton_giao
    FROM STU_DanhSach ds
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv
    JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    LEFT JOIN STU_He h ON h.ID_he = l.ID_he
    LEFT JOIN STU_Khoa k ON k.ID_khoa = l.ID_khoa
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh
    WHERE ds.Active = 1
      AND (hs.Ngay_nhap_hoc IS NULL OR hs.Ngay_nhap_hoc <= Ngay_tong_hop)
    ORDER BY l.Ten_lop, hs.Ho_ten;
END $$

-- Self-funded flag of a student's place in a class.
DROP PROCEDURE IF EXISTS STU_DanhSach_UpdateNgoaiNganSach $$
CREATE PROCEDURE STU_DanhSach_UpdateNgoaiNganSach(IN ID_sv INT, IN ID_lop INT, IN Ngoai_ngan_sach INT)
BEGIN
    UPDATE STU_DanhSach ds SET ds.Ngoai_ngan_sach = Ngoai_ngan_sach
    WHERE ds.ID_sv = ID_sv AND ds.ID_lop = ID_lop;
END $$

-- Students with their class, for the searches: all of them, or those whose code or name
-- contains Tu_khoa.
DROP PROCEDURE IF EXISTS STU_TimKiemSinhVien $$
CREATE PROCEDURE STU_TimKiemSinhVien(IN Tu_khoa VARCHAR(100))
BEGIN
    SELECT hs.ID_sv, COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           hs.ID_gioi_tinh, COALESCE(gt.Gioi_tinh, '') AS Gioi_tinh,
           COALESCE(l.Ten_lop, '') AS Ten_lop, l.Khoa_hoc, COALESCE(h.Ten_he, '') AS Ten_he,
           COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh, COALESCE(hs.SBD, '') AS SBD,
           hs.Tong_diem, COALESCE(hs.Dia_chi_tt, '') AS Dia_chi_tt, hs.Nam_nhap_hoc,
           COALESCE(hs.Dienthoai_canhan, '') AS Dienthoai_canhan
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_DanhSach ds ON ds.ID_sv = hs.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    LEFT JOIN STU_He h ON h.ID_he = COALESCE(l.ID_he, hs.ID_he)
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = COALESCE(l.ID_chuyen_nganh, hs.Nganh_tuyen_sinh)
    LEFT JOIN STU_GioiTinh gt ON gt.ID_gioi_tinh = hs.ID_gioi_tinh
    WHERE Tu_khoa = '' OR hs.Ma_sv LIKE CONCAT('%', Tu_khoa, '%') OR hs.Ho_ten LIKE CONCAT('%', Tu_khoa, '%')
       OR hs.Ma_ho_so LIKE CONCAT('%', Tu_khoa, '%')
    ORDER BY l.Ten_lop, hs.Ho_ten;
END $$

-- Card data of a comma-separated list of students (rptTheSinhVien, rptTheSinhVien_MatSau).
DROP PROCEDURE IF EXISTS STU_TheSinhVien_Load $$
CREATE PROCEDURE STU_TheSinhVien_Load(IN ID_svs TEXT)
BEGIN
    SELECT hs.ID_sv, COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           COALESCE(hs.Dia_chi_tt, '') AS Dia_chi_tt, l.Ten_lop, COALESCE(l.Nien_khoa, '') AS Nien_khoa,
           l.Khoa_hoc, COALESCE(h.Ten_he, '') AS Ten_he, l.ID_he,
           COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh, hs.Anh
    FROM STU_DanhSach ds
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv
    JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    LEFT JOIN STU_He h ON h.ID_he = l.ID_he
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh
    WHERE FIND_IN_SET(ds.ID_sv, REPLACE(ID_svs, ' ', '')) > 0
    ORDER BY l.Ten_lop, hs.Ho_ten;
END $$

-- One student's CV (rptSTUDENT_SoLuocLyLich).
DROP PROCEDURE IF EXISTS STU_SoLuocLyLich_Load $$
CREATE PROCEDURE STU_SoLuocLyLich_Load(IN ID_sv INT)
BEGIN
    SELECT hs.ID_sv, COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           COALESCE(gt.Gioi_tinh, '') AS Gioi_tinh, COALESCE(dt.Dan_toc, '') AS Dan_toc,
           COALESCE(NULLIF(hs.Dia_chi_ns, ''), CONCAT_WS(', ', hu.Ten_huyen, ti.Ten_tinh)) AS Noi_sinh,
           CONCAT_WS(', ', hu.Ten_huyen, ti.Ten_tinh) AS Que_quan,
           hs.Dia_chi_tt, hs.Dia_chi_bao_tin, hs.Dienthoai_canhan,
           COALESCE(td.Ten_trinh_do, '') AS Ten_trinh_do, COALESCE(dtg.Ten_dt, '') AS Ten_dt,
           hs.Ngay_vao_doan, hs.Ngay_vao_dang, hs.Ho_ten_cha, hs.Nghe_nghiep_cha, hs.Ho_ten_me, hs.Nghe_nghiep_me,
           l.Ten_lop, l.Khoa_hoc, l.Tu_thang, l.Den_thang
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_DanhSach ds ON ds.ID_sv = hs.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    LEFT JOIN STU_GioiTinh gt ON gt.ID_gioi_tinh = hs.ID_gioi_tinh
    LEFT JOIN STU_DanToc dt ON dt.ID_dan_toc = hs.ID_dan_toc
    LEFT JOIN STU_Tinh ti ON ti.ID_tinh = hs.ID_tinh_ns
    LEFT JOIN STU_HUYEN hu ON hu.ID_huyen = hs.ID_huyen_ns
    LEFT JOIN STU_TrinhDoDaoTao td ON td.ID_trinh_do = hs.Doi_tuong_TS
    LEFT JOIN STU_DoiTuong dtg ON dtg.ID_dt = hs.ID_doi_tuong_TS
    WHERE hs.ID_sv = ID_sv
    LIMIT 1;
END $$

-- Student records per intake year, level and trade: records, admitted, entered, men, women.
DROP PROCEDURE IF EXISTS STU_ThongKeHoSo $$
CREATE PROCEDURE STU_ThongKeHoSo()
BEGIN
    SELECT hs.Nam_nhap_hoc, COALESCE(h.Ten_he, '') AS Ten_he, COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh,
           CAST(COUNT(*) AS SIGNED) AS So_ho_so,
           CAST(SUM(hs.Trung_tuyen) AS SIGNED) AS Trung_tuyen,
           CAST(SUM(hs.Da_nhap_truong) AS SIGNED) AS Da_nhap_truong,
           CAST(SUM(CASE WHEN EXISTS (SELECT 1 FROM STU_DanhSach ds WHERE ds.ID_sv = hs.ID_sv AND ds.ID_lop > 0) THEN 1 ELSE 0 END) AS SIGNED) AS Da_phan_lop,
           CAST(SUM(CASE WHEN hs.ID_gioi_tinh = 0 THEN 1 ELSE 0 END) AS SIGNED) AS Nam,
           CAST(SUM(CASE WHEN hs.ID_gioi_tinh = 1 THEN 1 ELSE 0 END) AS SIGNED) AS Nu
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_He h ON h.ID_he = hs.ID_he
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh
    GROUP BY hs.Nam_nhap_hoc, h.Ten_he, cn.Chuyen_nganh
    ORDER BY hs.Nam_nhap_hoc DESC, h.Ten_he, cn.Chuyen_nganh;
END $$

DROP PROCEDURE IF EXISTS STU_LopTinChi_Load $$
CREATE PROCEDURE STU_LopTinChi_Load(IN Hoc_ky INT, IN Nam_hoc VARCHAR(9))
BEGIN
    SELECT tc.ID_lop_tc, tc.Ten_lop_tc, tc.Ten_mon_hoc, tc.Hoc_ky, tc.Nam_hoc,
           CAST((SELECT COUNT(*) FROM STU_LopTinChi_SinhVien x WHERE x.ID_lop_tc = tc.ID_lop_tc) AS SIGNED) AS So_sv
    FROM STU_LopTinChi tc
    WHERE tc.Hoc_ky = Hoc_ky AND tc.Nam_hoc = Nam_hoc
    ORDER BY tc.Ten_lop_tc;
END $$

DROP PROCEDURE IF EXISTS STU_LopTinChi_Insert $$
CREATE PROCEDURE STU_LopTinChi_Insert(IN Ten_lop_tc VARCHAR(50), IN Ten_mon_hoc VARCHAR(200), IN Hoc_ky INT, IN Nam_hoc VARCHAR(9))
BEGIN
    INSERT INTO STU_LopTinChi (Ten_lop_tc, Ten_mon_hoc, Hoc_ky, Nam_hoc) VALUES (Ten_lop_tc, Ten_mon_hoc, Hoc_ky, Nam_hoc);
    SELECT LAST_INSERT_ID() AS ID_lop_tc;
END $$

DROP PROCEDURE IF EXISTS STU_LopTinChi_Delete $$
CREATE PROCEDURE STU_LopTinChi_Delete(IN ID_lop_tc INT)
BEGIN
    DELETE FROM STU_LopTinChi_SinhVien WHERE STU_LopTinChi_SinhVien.ID_lop_tc = ID_lop_tc;
    DELETE FROM STU_LopTinChi WHERE STU_LopTinChi.ID_lop_tc = ID_lop_tc;
END $$

-- Students of a credit class with their administrative class.
DROP PROCEDURE IF EXISTS STU_LopTinChi_SinhVien_Load $$
CREATE PROCEDURE STU_LopTinChi_SinhVien_Load(IN ID_lop_tc INT)
BEGIN
    SELECT hs.ID_sv, COALESCE(hs.Ma_sv, '') AS Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           COALESCE(gt.Gioi_tinh, '') AS Gioi_tinh,
           COALESCE((SELECT l.Ten_lop FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
                     WHERE ds.ID_sv = hs.ID_sv ORDER BY ds.ID_lop DESC LIMIT 1), '') AS Ten_lop
    FROM STU_LopTinChi_SinhVien x
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = x.ID_sv
    LEFT JOIN STU_GioiTinh gt ON gt.ID_gioi_tinh = hs.ID_gioi_tinh
    WHERE x.ID_lop_tc = ID_lop_tc
    ORDER BY SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten;
END $$

-- Adds the student of that code to the credit class; returns how many were added (0: no such code).
DROP PROCEDURE IF EXISTS STU_LopTinChi_SinhVien_Insert $$
CREATE PROCEDURE STU_LopTinChi_SinhVien_Insert(IN ID_lop_tc INT, IN Ma_sv VARCHAR(20))
BEGIN
    INSERT IGNORE INTO STU_LopTinChi_SinhVien (ID_lop_tc, ID_sv)
    SELECT ID_lop_tc, hs.ID_sv FROM STU_HoSoSinhVien hs WHERE hs.Ma_sv = Ma_sv;
    SELECT CAST(COUNT(*) AS SIGNED) AS So_sv FROM STU_HoSoSinhVien hs
    WHERE hs.Ma_sv = Ma_sv AND hs.Ma_sv <> '';
END $$

DROP PROCEDURE IF EXISTS STU_LopTinChi_SinhVien_Delete $$
CREATE PROCEDURE STU_LopTinChi_SinhVien_Delete(IN ID_lop_tc INT, IN ID_sv INT)
BEGIN
    DELETE FROM STU_LopTinChi_SinhVien
    WHERE STU_LopTinChi_SinhVien.ID_lop_tc = ID_lop_tc AND STU_LopTinChi_SinhVien.ID_sv = ID_sv;
END $$

DELIMITER ;

-- The self-funded student list had the record screen's ID 11232 twice in the shells' dispatch;
-- it is now 112318, and 11232 opens the student's record.
UPDATE SYS_Quyen SET ID_quyen = 112318 WHERE ID_quyen = 11232;
UPDATE SYS_NguoiDung_Quyen SET ID_quyen = 112318 WHERE ID_quyen = 11232;
INSERT INTO SYS_Quyen (ID_quyen, Ten_quyen, ID_nhom_quyen, Sap_xep) VALUES (11232, N'Hồ sơ sinh viên', 3, 43);
INSERT INTO SYS_NguoiDung_Quyen (UserID, ID_quyen, Luu, Them, Sua, Xoa)
SELECT u.UserID, 11232, 1, 1, 1, 1 FROM SYS_nguoiDung u WHERE u.UserName = 'admin';
