-- Conduct scores and scholarships (area F): the grades that the scholarship screens read, and the
-- procedures of frmESS_DiemRenLuyenKy, rptBangDiemRL, frmEDU_XetHocBong, frmESS_QuanLyHocBong and
-- frmESS_DanhSachHB.
-- Inside a procedure a parameter shadows a column of the same name, so columns are qualified.

SET NAMES utf8mb4;

-- Grades (read by Diem_BLL and Mark_Diem_TBC_ByNam). A subject's mark (TBCMH, 10-point scale) is
-- 30% the mean of its test marks (ID_thanh_phan > 0) plus 70% its exam mark (ID_thanh_phan = 0),
-- or the exam mark alone when it has no test mark; with no exam mark the subject has no mark yet.
CREATE TABLE IF NOT EXISTS MARK_MonHoc (
    ID_mon  INT AUTO_INCREMENT PRIMARY KEY,
    Ky_hieu VARCHAR(20)  NOT NULL DEFAULT '',
    Ten_mon VARCHAR(200) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS MARK_ThanhPhanDiem (
    ID_thanh_phan  INT AUTO_INCREMENT PRIMARY KEY,
    Ky_hieu        VARCHAR(20)  NOT NULL DEFAULT '',
    Ten_thanh_phan VARCHAR(100) NOT NULL DEFAULT ''
);

-- Subjects of a programme (STU_Lop.ID_dt) by term of the course (Ky_thu 1, 2, ... as Ky2to10).
CREATE TABLE IF NOT EXISTS PLAN_ChuongTrinhDaoTaoChiTiet (
    ID_dt            INT NOT NULL,
    ID_mon           INT NOT NULL,
    Ky_thu           INT NOT NULL,
    So_hoc_trinh     INT NOT NULL DEFAULT 1,
    Khong_tinh_TBCHT TINYINT(1) NOT NULL DEFAULT 0,
    PRIMARY KEY (ID_dt, ID_mon)
);

CREATE TABLE IF NOT EXISTS MARK_Diem (
    ID_sv         INT        NOT NULL,
    ID_mon        INT        NOT NULL,
    Hoc_ky        INT        NOT NULL,
    Nam_hoc       VARCHAR(9) NOT NULL,
    ID_thanh_phan INT        NOT NULL DEFAULT 0,   -- 0 = exam
    Diem          DOUBLE     NULL,
    PRIMARY KEY (ID_sv, ID_mon, Hoc_ky, Nam_hoc, ID_thanh_phan)
);

CREATE OR REPLACE VIEW MARK_DiemMonHoc AS
SELECT d.ID_sv, d.ID_mon, d.Hoc_ky, d.Nam_hoc,
       MAX(CASE WHEN d.ID_thanh_phan = 0 THEN d.Diem END) AS Diem_thi,
       AVG(CASE WHEN d.ID_thanh_phan <> 0 THEN d.Diem END) AS Diem_TP,
       ROUND(CASE WHEN AVG(CASE WHEN d.ID_thanh_phan <> 0 THEN d.Diem END) IS NULL
                  THEN MAX(CASE WHEN d.ID_thanh_phan = 0 THEN d.Diem END)
                  ELSE 0.3 * AVG(CASE WHEN d.ID_thanh_phan <> 0 THEN d.Diem END)
                     + 0.7 * MAX(CASE WHEN d.ID_thanh_phan = 0 THEN d.Diem END) END, 1) AS TBCMH
FROM MARK_Diem d
GROUP BY d.ID_sv, d.ID_mon, d.Hoc_ky, d.Nam_hoc;

INSERT INTO MARK_ThanhPhanDiem (ID_thanh_phan, Ky_hieu, Ten_thanh_phan) VALUES
(1, 'KT1', N'Kiểm tra 1'), (2, 'KT2', N'Kiểm tra 2');

-- Exam marks of the seeded fund's term (term 2 of 2025-2026, the second of the course) for the
-- students of its classes: means 9.4 (25CN001), 6.5 (25CN002), 9.0 (25TP001).
INSERT INTO MARK_MonHoc (ID_mon, Ky_hieu, Ten_mon) VALUES (1, 'CT', N'Chính trị'), (2, 'TA1', N'Tiếng Anh 1');
INSERT INTO PLAN_ChuongTrinhDaoTaoChiTiet (ID_dt, ID_mon, Ky_thu, So_hoc_trinh) VALUES
(3, 1, 2, 2), (3, 2, 2, 2), (4, 1, 2, 2), (4, 2, 2, 2);
INSERT INTO MARK_Diem (ID_sv, ID_mon, Hoc_ky, Nam_hoc, Diem) VALUES
(6, 1, 2, '2025-2026', 9.5), (6, 2, 2, '2025-2026', 9.3), (7, 1, 2, '2025-2026', 7), (7, 2, 2, '2025-2026', 6),
(8, 1, 2, '2025-2026', 9), (8, 2, 2, '2025-2026', 9);

DELIMITER $$

-- Rank of a conduct score in STU_XeploaiRenLuyen: the band (Tu_diem, Den_diem]; 0 falls in the
-- band that starts at 0.
DROP FUNCTION IF EXISTS STU_XepLoaiRL $$
CREATE FUNCTION STU_XepLoaiRL(p_Diem DOUBLE) RETURNS INT
READS SQL DATA
BEGIN
    RETURN (SELECT x.ID_xep_loai FROM STU_XeploaiRenLuyen x
            WHERE p_Diem <= x.Den_diem AND (p_Diem > x.Tu_diem OR x.Tu_diem = 0)
            ORDER BY x.Den_diem LIMIT 1);
END $$

-- Rows when the student has stopped studying: his latest stop-study decision is a deferral (1)
-- or a removal (2), not a return (4).
DROP PROCEDURE IF EXISTS MARK_CheckNgungHocByID_Sv $$
CREATE PROCEDURE MARK_CheckNgungHocByID_Sv(IN p_ID_sv INT)
BEGIN
    SELECT q.ID_qd, q.ID_sv, q.Loai_qd, q.So_qd, q.Ngay_qd
    FROM MARK_QuyetDinhThoiHoc q
    WHERE q.ID_sv = p_ID_sv AND q.Loai_qd IN (1, 2)
      AND NOT EXISTS (SELECT 1 FROM MARK_QuyetDinhThoiHoc q2
                      WHERE q2.ID_sv = q.ID_sv AND q2.ID_qd > q.ID_qd);
END $$

-- Conduct scores of the students of a class in a term (one row per scored student).
DROP PROCEDURE IF EXISTS STU_Load_DiemRenLuyen_By_ID_Lop $$
CREATE PROCEDURE STU_Load_DiemRenLuyen_By_ID_Lop(IN p_ID_lop INT, IN p_Nam_hoc VARCHAR(9), IN p_Hoc_ky INT)
BEGIN
    SELECT ds.ID_sv, hs.Ma_sv, hs.Ho_ten, d.Diem
    FROM STU_DanhSach ds
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv
    JOIN MARK_DiemRenLuyen d ON d.ID_sv = ds.ID_sv AND d.Nam_hoc = p_Nam_hoc AND d.Hoc_ky = p_Hoc_ky
    WHERE ds.ID_lop = p_ID_lop AND d.Diem IS NOT NULL
    ORDER BY hs.Ho_ten;
END $$

-- One student with his (latest) class, level, course and trade.
DROP PROCEDURE IF EXISTS STU_LoadSV_ByID_sv $$
CREATE PROCEDURE STU_LoadSV_ByID_sv(IN p_ID_sv INT)
BEGIN
    SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh,
           COALESCE(NULLIF(hs.Dia_chi_ns, ''), t.Ten_tinh, '') AS Noi_sinh,
           l.Ten_lop, l.Khoa_hoc, h.Ten_he, COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_Tinh t ON t.ID_tinh = hs.ID_tinh_ns
    LEFT JOIN STU_Lop l ON l.ID_lop = (SELECT MAX(ds.ID_lop) FROM STU_DanhSach ds WHERE ds.ID_sv = hs.ID_sv)
    LEFT JOIN STU_He h ON h.ID_he = l.ID_he
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh
    WHERE hs.ID_sv = p_ID_sv;
END $$

-- Award holders of the scholarship runs of a term (frmEDU_XetHocBong, rptHocBong_HY).
DROP PROCEDURE IF EXISTS STU_HocBong_LoadDanhSach $$
CREATE PROCEDURE STU_HocBong_LoadDanhSach(IN p_Hoc_ky INT, IN p_Nam_hoc VARCHAR(9))
BEGIN
    SELECT hb.ID_phan_bo AS ID_hb, hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop,
           CASE hb.ID_xep_loai_hb WHEN 1 THEN 'Xuất sắc' WHEN 2 THEN 'Giỏi' WHEN 3 THEN 'Khá' ELSE '' END AS Xep_loai_HB,
           CASE hb.ID_xep_loai_HT WHEN 1 THEN 'Xuất sắc' WHEN 2 THEN 'Giỏi' WHEN 3 THEN 'Khá' WHEN 4 THEN 'Trung bình khá'
                WHEN 5 THEN 'Trung bình' WHEN 6 THEN 'Yếu' WHEN 7 THEN 'Kém' ELSE '' END AS Xep_loai_HT,
           COALESCE((SELECT x.Xep_loai FROM STU_XeploaiRenLuyen x WHERE x.ID_xep_loai = hb.ID_xep_loai_RL), '') AS Xep_loai_RL,
           hb.So_tien_hoc_bong AS So_tien, COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh, COALESCE(h.Ten_he, '') AS Ten_he
    FROM STU_DanhSachHocBong hb
    JOIN STU_QuyHocBong q ON q.ID_hb = hb.ID_phan_bo
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = hb.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = (SELECT MAX(ds.ID_lop) FROM STU_DanhSach ds WHERE ds.ID_sv = hs.ID_sv)
    LEFT JOIN STU_He h ON h.ID_he = l.ID_he
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh
    WHERE q.Hoc_ky = p_Hoc_ky AND q.Nam_hoc = p_Nam_hoc AND hb.Dat_hb = 1
    ORDER BY l.Ten_lop, hb.ID_xep_loai_hb, hs.Ho_ten;
END $$

-- Scholarships of a term (STU_Hoc_bong) with the student, class, allowance group and the fee paid
-- in that term (So_tien, NULL when nothing was paid).
DROP PROCEDURE IF EXISTS STU_LoadDSHocBong $$
CREATE PROCEDURE STU_LoadDSHocBong(IN p_hocKy INT, IN p_namHoc VARCHAR(9))
BEGIN
    SELECT hb.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.ID_lop, l.Ten_lop, l.Khoa_hoc,
           l.ID_khoa, COALESCE(k.Ten_khoa, '') AS Ten_khoa, l.ID_he, COALESCE(h.Ten_he, '') AS Ten_he,
           COALESCE(cn.Chuyen_nganh, '') AS Chuyen_nganh,
           hs.ID_doi_tuong_TC AS ID_dt_hb, COALESCE(d.Ten_dt_hb, '') AS Ten_dt_hb, COALESCE(d.Ten_dt_hb, '') AS Doi_tuong,
           COALESCE(d.He_so_hbtp, 1) AS He_so_hbtp, d.hbtp,
           hb.ID_kkht, COALESCE(kk.Ten_kkht, '') AS Ten_kkht, COALESCE(kk.He_so, 1) AS He_so,
           hb.So_tien AS So_tien_hb, hb.Phan_tram_huong, COALESCE(hb.Ghi_chu, '') AS Ghi_chu,
           hb.TBCHT, hb.TBC_RL, hb.Xep_loai, hb.Xep_loai_RL,
           (SELECT SUM(b.So_tien) FROM STU_BienLaiThu b
            WHERE b.ID_sv = hb.ID_sv AND b.Hoc_ky = hb.Hoc_ky AND b.Nam_hoc = hb.Nam_hoc) AS So_tien
    FROM STU_Hoc_bong hb
    JOIN STU_HoSoSinhVien hs ON hs.ID_sv = hb.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = (SELECT MAX(ds.ID_lop) FROM STU_DanhSach ds WHERE ds.ID_sv = hb.ID_sv)
    LEFT JOIN STU_Khoa k ON k.ID_khoa = l.ID_khoa
    LEFT JOIN STU_He h ON h.ID_he = l.ID_he
    LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh
    LEFT JOIN STU_DoiTuongHocBong d ON d.ID_dt_hb = hs.ID_doi_tuong_TC
    LEFT JOIN STU_KKHT kk ON kk.ID_kkht = hb.ID_kkht
    WHERE hb.Hoc_ky = p_hocKy AND hb.Nam_hoc = p_namHoc
    ORDER BY l.Khoa_hoc, k.Ten_khoa, l.Ten_lop, hs.Ho_ten;
END $$

-- Scholarships of both terms of a school year, with the student's faculty.
DROP PROCEDURE IF EXISTS STU_LoadDSHocBong_ByNam $$
CREATE PROCEDURE STU_LoadDSHocBong_ByNam(IN p_namHoc VARCHAR(9))
BEGIN
    SELECT hb.ID_sv, hb.Hoc_ky, hb.ID_kkht, l.ID_khoa, COALESCE(k.Ten_khoa, '') AS Ten_khoa
    FROM STU_Hoc_bong hb
    LEFT JOIN STU_Lop l ON l.ID_lop = (SELECT MAX(ds.ID_lop) FROM STU_DanhSach ds WHERE ds.ID_sv = hb.ID_sv)
    LEFT JOIN STU_Khoa k ON k.ID_khoa = l.ID_khoa
    WHERE hb.Nam_hoc = p_namHoc AND l.ID_khoa IS NOT NULL
    ORDER BY l.ID_khoa, hb.ID_sv, hb.Hoc_ky;
END $$

-- A student's marks of a school year: Tong_diem = sum of subject mark x credits, So_hoc_trinh =
-- the credits (subjects counted in the average only). Always one row.
DROP PROCEDURE IF EXISTS Mark_Diem_TBC_ByNam $$
CREATE PROCEDURE Mark_Diem_TBC_ByNam(IN p_Nam_hoc VARCHAR(9), IN p_ID_sv INT)
BEGIN
    SELECT SUM(m.TBCMH * ct.So_hoc_trinh) AS Tong_diem, SUM(ct.So_hoc_trinh) AS So_hoc_trinh
    FROM MARK_DiemMonHoc m
    JOIN PLAN_ChuongTrinhDaoTaoChiTiet ct ON ct.ID_mon = m.ID_mon AND ct.Khong_tinh_TBCHT = 0
        AND ct.ID_dt = (SELECT l.ID_dt FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
                        WHERE ds.ID_sv = m.ID_sv ORDER BY ds.ID_lop DESC LIMIT 1)
    WHERE m.ID_sv = p_ID_sv AND m.Nam_hoc = p_Nam_hoc AND m.TBCMH IS NOT NULL;
END $$

DELIMITER ;
