-- Admissions (tuyển sinh): procedures called by name from frmDangKyTuyenSinh_XetDuyet,
-- frm_QL_ChiTieu_TS and frmGoiNhapHoc_New, and the column the contact list reads.
-- UDB.SelectTableSP passes the parameters by position.

-- Facebook address of the applicant, listed by frmDangKyTuyenSinh_TuyChonIn.
ALTER TABLE STU_HoSoSinhVien ADD COLUMN IF NOT EXISTS Facebook VARCHAR(200) NULL;

DELIMITER $$

-- Trades taught at a level (frmDangKyTuyenSinh_XetDuyet.vb:70).
DROP PROCEDURE IF EXISTS STU_ChuyenNganh_LoadByID_he$$
CREATE PROCEDURE STU_ChuyenNganh_LoadByID_he(IN p_ID_he INT)
BEGIN
    SELECT DISTINCT cn.ID_chuyen_nganh, cn.Chuyen_nganh
    FROM STU_ChuyenNganh cn
    INNER JOIN STU_Khoa_ChuyenNganh kcn ON kcn.ID_chuyen_nganh = cn.ID_chuyen_nganh
    WHERE kcn.ID_he = p_ID_he
    ORDER BY cn.Chuyen_nganh;
END$$

-- Quota of each teacher of a year with how many applicants of that year the teacher referred
-- (Nguoi_gioi_thieu holds the teacher's name) registered, were admitted and enrolled
-- (frm_QL_ChiTieu_TS.vb:201).
DROP PROCEDURE IF EXISTS STU_ThongKe_CT_TS$$
CREATE PROCEDURE STU_ThongKe_CT_TS(IN p_Nam INT)
BEGIN
    SELECT ct.Ho_ten_gv, ct.So_ct_gv,
           COUNT(hs.ID_sv) AS So_dang_ky,
           IFNULL(SUM(hs.Trung_tuyen), 0) AS So_trung_tuyen,
           IFNULL(SUM(hs.Da_nhap_truong), 0) AS So_nhap_hoc,
           GREATEST(IFNULL(ct.So_ct_gv, 0) - IFNULL(SUM(hs.Da_nhap_truong), 0), 0) AS Con_thieu
    FROM STU_ChiTieu_TS ct
    LEFT JOIN STU_HoSoSinhVien hs ON hs.Nguoi_gioi_thieu = ct.Ho_ten_gv AND hs.Nam_nhap_hoc = ct.Nam_ct
    WHERE ct.Nam_ct = p_Nam
    GROUP BY ct.ID_ct, ct.Ho_ten_gv, ct.So_ct_gv
    ORDER BY ct.Ho_ten_gv;
END$$

-- The same counts for every referrer of the year's applicants, with the quota when the
-- referrer has one (frm_QL_ChiTieu_TS.vb:190).
DROP PROCEDURE IF EXISTS STU_ThongKe_CT_TS_2$$
CREATE PROCEDURE STU_ThongKe_CT_TS_2(IN p_Nam INT)
BEGIN
    SELECT hs.Nguoi_gioi_thieu AS Ho_ten_gv,
           IFNULL(MAX(ct.So_ct_gv), 0) AS So_ct_gv,
           COUNT(hs.ID_sv) AS So_dang_ky,
           SUM(hs.Trung_tuyen) AS So_trung_tuyen,
           SUM(hs.Da_nhap_truong) AS So_nhap_hoc,
           GREATEST(IFNULL(MAX(ct.So_ct_gv), 0) - SUM(hs.Da_nhap_truong), 0) AS Con_thieu
    FROM STU_HoSoSinhVien hs
    LEFT JOIN STU_ChiTieu_TS ct ON ct.Ho_ten_gv = hs.Nguoi_gioi_thieu AND ct.Nam_ct = hs.Nam_nhap_hoc
    WHERE hs.Nam_nhap_hoc = p_Nam AND IFNULL(hs.Nguoi_gioi_thieu, '') <> ''
    GROUP BY hs.Nguoi_gioi_thieu
    ORDER BY hs.Nguoi_gioi_thieu;
END$$

-- One row per student of the intake year who enrolled: trade, level, prior education
-- (Trinh_do), campus (Co_so 0 = school, 1 = branch), sex and ethnicity
-- (frmGoiNhapHoc_New.5.vb:139, summed into rpt_TongHopTuyenSinh).
DROP PROCEDURE IF EXISTS STU_TongHop_TuyenSinh$$
CREATE PROCEDURE STU_TongHop_TuyenSinh(IN p_Nam_nhap_hoc INT)
BEGIN
    SELECT cn.Chuyen_nganh, hs.ID_he, IFNULL(hs.Doi_tuong_TS, 0) AS Trinh_do, hs.Co_so + 0 AS Co_so,
           IFNULL(hs.ID_gioi_tinh, 0) AS ID_gioi_tinh, IFNULL(hs.ID_dan_toc, 0) AS ID_dan_toc
    FROM STU_HoSoSinhVien hs
    INNER JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh
    WHERE hs.Nam_nhap_hoc = p_Nam_nhap_hoc AND hs.Da_nhap_truong = 1 AND hs.ID_he > 0
    ORDER BY cn.Chuyen_nganh;
END$$

-- The (level, prior education) pairs of the year's enrolled students, the columns of the
-- summary (frmGoiNhapHoc_New.5.vb:170).
DROP PROCEDURE IF EXISTS Loc_he_tuyen_sinh$$
CREATE PROCEDURE Loc_he_tuyen_sinh(IN p_Nam_nhap_hoc INT)
BEGIN
    SELECT DISTINCT hs.ID_he, IFNULL(hs.Doi_tuong_TS, 0) AS Doi_tuong_TS
    FROM STU_HoSoSinhVien hs
    WHERE hs.Nam_nhap_hoc = p_Nam_nhap_hoc AND hs.Da_nhap_truong = 1 AND hs.ID_he > 0
    ORDER BY hs.ID_he, Doi_tuong_TS;
END$$

DELIMITER ;
