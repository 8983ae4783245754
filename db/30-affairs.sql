-- Student affairs (area E): stop-study decision lists and counts (frmTongHopQuyetDinhThoiHoc),
-- emulation titles and bank-loan certificates.
-- Inside a procedure a parameter shadows a column of the same name, so columns are qualified.

SET NAMES utf8mb4;

-- Emulation titles (danh hiệu thi đua): Loai 1 = a student in a semester, 2 = a student in a
-- school year (Hoc_ky 0), 3 = a class in a school year.
CREATE TABLE IF NOT EXISTS STU_DanhHieuThiDua (
    ID_danh_hieu INT AUTO_INCREMENT PRIMARY KEY,
    Loai         INT          NOT NULL,
    ID_sv        INT          NULL,
    ID_lop       INT          NULL,
    Hoc_ky       INT          NOT NULL DEFAULT 0,
    Nam_hoc      VARCHAR(9)   NOT NULL,
    Danh_hieu    VARCHAR(200) NOT NULL,
    So_QD        VARCHAR(50)  NULL,
    Ngay_QD      DATE         NULL,
    KEY IX_STU_DanhHieuThiDua_Nam (Nam_hoc, Loai)
);

-- Bank-loan confirmation certificates (giấy xác nhận vay vốn) issued to students; Ma_so is the
-- certificate number printed on rptGiayVayVon, numbered per year of issue.
CREATE TABLE IF NOT EXISTS STU_VayVonNganHang (
    ID_vay_von INT AUTO_INCREMENT PRIMARY KEY,
    ID_sv      INT         NOT NULL,
    Nam        INT         NOT NULL,
    So         INT         NOT NULL,
    Ngay_cap   DATE        NOT NULL,
    KEY IX_STU_VayVonNganHang_Sv (ID_sv)
);

DELIMITER $$

-- Stop-study decisions with the student and class. Trang_thai_bao_luu is the decision type as
-- text (the list grid and rpt_DanhSachNgungHocTheoKhoa show it), Loai_qd the code.
DROP PROCEDURE IF EXISTS STU_Load_DSSV_ThoiHoc $$
CREATE PROCEDURE STU_Load_DSSV_ThoiHoc(IN p_ID_khoa INT, IN p_Khoa_hoc INT, IN p_SoQD VARCHAR(50), IN p_tuNgay DATETIME, IN p_denNgay DATETIME)
BEGIN
    SELECT q.ID_qd, q.ID_sv, hs.Ma_sv, hs.Ho_ten, COALESCE(MAX(l.Ten_lop), '') AS Ten_lop, MAX(l.Khoa_hoc) AS Khoa_hoc,
           q.Ngay_qd, q.Hoc_ky, COALESCE(q.Nam_hoc, '') AS Nam_hoc, COALESCE(q.So_qd, '') AS So_qd, q.Loai_qd,
           CASE q.Loai_qd WHEN 1 THEN 'Bảo lưu' WHEN 2 THEN 'Xóa tên' WHEN 4 THEN 'Xét học tiếp' ELSE 'Thôi học' END AS Trang_thai_bao_luu,
           COALESCE(q.Ly_do, '') AS Ly_do
    FROM MARK_QuyetDinhThoiHoc q
    INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = q.ID_sv
    LEFT JOIN STU_DanhSach ds ON ds.ID_sv = q.ID_sv
    LEFT JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
    WHERE (p_ID_khoa IS NULL OR l.ID_khoa = p_ID_khoa)
      AND (p_Khoa_hoc IS NULL OR l.Khoa_hoc = p_Khoa_hoc)
      AND (p_SoQD IS NULL OR q.So_qd = p_SoQD)
      AND (p_tuNgay IS NULL OR q.Ngay_qd >= DATE(p_tuNgay))
      AND (p_denNgay IS NULL OR q.Ngay_qd <= DATE(p_denNgay))
    GROUP BY q.ID_qd
    ORDER BY Ten_lop, hs.Ho_ten;
END $$

DROP PROCEDURE IF EXISTS STU_Load_DSSV_ThoiHoc_By_ID_Khoa $$
CREATE PROCEDURE STU_Load_DSSV_ThoiHoc_By_ID_Khoa(IN ID_khoa INT)
BEGIN
    CALL STU_Load_DSSV_ThoiHoc(COALESCE(ID_khoa, 0), NULL, NULL, NULL, NULL);
END $$

DROP PROCEDURE IF EXISTS STU_Load_DSSV_ThoiHoc_By_Khoa_Hoc $$
CREATE PROCEDURE STU_Load_DSSV_ThoiHoc_By_Khoa_Hoc(IN Khoa_hoc INT)
BEGIN
    CALL STU_Load_DSSV_ThoiHoc(NULL, COALESCE(Khoa_hoc, 0), NULL, NULL, NULL);
END $$

DROP PROCEDURE IF EXISTS STU_Load_DSSV_ThoiHoc_By_SoQD $$
CREATE PROCEDURE STU_Load_DSSV_ThoiHoc_By_SoQD(IN SoQD VARCHAR(50))
BEGIN
    CALL STU_Load_DSSV_ThoiHoc(NULL, NULL, COALESCE(SoQD, ''), NULL, NULL);
END $$

DROP PROCEDURE IF EXISTS STU_Load_DSSV_ThoiHoc_By_Time $$
CREATE PROCEDURE STU_Load_DSSV_ThoiHoc_By_Time(IN tuNgay DATETIME, IN denNgay DATETIME)
BEGIN
    CALL STU_Load_DSSV_ThoiHoc(NULL, NULL, NULL, COALESCE(tuNgay, '1900-01-01'), COALESCE(denNgay, '9999-12-31'));
END $$

-- One row per decision of the faculty's students dated in the range; the caller counts them by
-- Loai_qd (1 Bảo lưu, 2 Xóa tên, 4 Xét học tiếp).
DROP PROCEDURE IF EXISTS STU_COUNT_DSSV_ThoiHoc_By_ID_Khoa $$
CREATE PROCEDURE STU_COUNT_DSSV_ThoiHoc_By_ID_Khoa(IN ID_khoa INT, IN tuNgay DATETIME, IN denNgay DATETIME)
BEGIN
    SELECT q.ID_qd, q.ID_sv, q.Loai_qd
    FROM MARK_QuyetDinhThoiHoc q
    WHERE q.Ngay_qd BETWEEN DATE(tuNgay) AND DATE(denNgay)
      AND EXISTS (SELECT 1 FROM STU_DanhSach ds INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop
                  WHERE ds.ID_sv = q.ID_sv AND l.ID_khoa = ID_khoa);
END $$

DELIMITER ;
