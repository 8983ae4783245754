-- Catalogue and system screens: the catalogues that only their screens name, and the
-- procedure of the trade screen.

SET NAMES utf8mb4;

-- Conduct types (frmESS_DMLoaiRenLuyen).
CREATE TABLE IF NOT EXISTS STU_LoaiRenLuyen (
    ID_loai_rl  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_loai_rl VARCHAR(200) NOT NULL DEFAULT '',
    Diem_toi_da DOUBLE NULL
);

-- Groups of policy groups (frmESS_DMNhomDoiTuong); STU_DoiTuong.ID_nhom_dt names the group.
CREATE TABLE IF NOT EXISTS STU_NhomDoiTuong (
    ID_nhom_dt  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_nhom_dt VARCHAR(100) NOT NULL DEFAULT ''
);
ALTER TABLE STU_DoiTuong ADD COLUMN IF NOT EXISTS ID_nhom_dt INT NULL;

-- Banks for student loans (frmESS_DMNganHang).
CREATE TABLE IF NOT EXISTS STU_NganHang (
    ID_ngan_hang  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_ngan_hang VARCHAR(200) NOT NULL DEFAULT '',
    Dia_chi       VARCHAR(200) NULL
);

-- Documents listed on the admission notice (frmESS_DM_GiayToGiayBao).
CREATE TABLE IF NOT EXISTS STU_GiayToGiayBao (
    ID_giay_to  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_giay_to VARCHAR(200) NOT NULL DEFAULT '',
    ID_he       INT NULL,
    Sap_xep     INT NULL
);

INSERT IGNORE INTO STU_LoaiRenLuyen (ID_loai_rl, Ten_loai_rl, Diem_toi_da) VALUES
(1, N'Ý thức học tập', 20), (2, N'Chấp hành nội quy, quy chế', 25), (3, N'Hoạt động đoàn thể, xã hội', 20),
(4, N'Quan hệ cộng đồng', 25), (5, N'Công tác lớp, đoàn thể', 10);

INSERT IGNORE INTO STU_NhomDoiTuong (ID_nhom_dt, Ten_nhom_dt) VALUES
(1, N'Ưu tiên 1'), (2, N'Ưu tiên 2');

INSERT IGNORE INTO STU_NganHang (ID_ngan_hang, Ten_ngan_hang, Dia_chi) VALUES
(1, N'Ngân hàng Chính sách xã hội', N'Hà Nội');

INSERT IGNORE INTO STU_GiayToGiayBao (ID_giay_to, Ten_giay_to, ID_he, Sap_xep) VALUES
(1, N'Giấy báo nhập học', 10, 1), (2, N'Học bạ bản chính', 10, 2);

DELIMITER $$

-- ID of the major with this code (frm_DMChuyenNganh_new, after adding a trade).
DROP PROCEDURE IF EXISTS Lay_ID_Nganh $$
CREATE PROCEDURE Lay_ID_Nganh(IN p_Ma_nganh VARCHAR(20))
BEGIN
    SELECT ID_nganh AS ID_Nganh FROM STU_Nganh WHERE Ma_nganh = p_Ma_nganh;
END $$

DELIMITER ;
