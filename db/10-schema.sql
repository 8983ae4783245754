-- Schema of the student-affairs database (MariaDB, lower_case_table_names=1, utf8mb4_unicode_ci).
-- Loaded by db/start into the database named by the setting DbName.
-- Whole numbers are INT (Integer in the program), flags TINYINT(1) (Boolean), scores DOUBLE,
-- money DECIMAL(18,0). The code writes 0, -1 or '' for "none" into ID columns and deletes
-- parents before children, so there are no foreign key constraints.

SET NAMES utf8mb4;
SET default_storage_engine = InnoDB;

-- 1. Users, permissions, log, version, report headers ---------------------------------------

CREATE TABLE SYS_nguoiDung (
    UserID          INT AUTO_INCREMENT PRIMARY KEY,
    UserName        VARCHAR(50)  NOT NULL,
    Mat_khau        VARCHAR(255) NOT NULL DEFAULT '',   -- lowercase hex SHA-256 of the password
    FullName        VARCHAR(100) NOT NULL DEFAULT '',
    Email           VARCHAR(100) NOT NULL DEFAULT '',
    ID_dv           VARCHAR(10)  NULL,
    ID_Bomon        INT          NULL,
    Loai_nguoi_dung INT          NULL,
    Active          TINYINT(1)   NOT NULL DEFAULT 1,
    UNIQUE KEY UQ_SYS_nguoiDung_UserName (UserName)
);

CREATE TABLE SYS_NhomQuyen (
    ID_nhom_quyen  INT NOT NULL PRIMARY KEY,
    Ten_nhom_quyen VARCHAR(100) NOT NULL DEFAULT '',
    Sap_xep        INT NULL
);

CREATE TABLE SYS_Quyen (
    ID_quyen      INT NOT NULL PRIMARY KEY,
    Ten_quyen     VARCHAR(200) NOT NULL DEFAULT '',
    ID_nhom_quyen INT NULL,
    Sap_xep       INT NULL,
    KEY IX_SYS_Quyen_Nhom (ID_nhom_quyen)
);

CREATE TABLE SYS_NguoiDung_Quyen (
    UserID   INT NOT NULL,
    ID_quyen INT NOT NULL,
    Luu      TINYINT(1) NOT NULL DEFAULT 0,
    Them     TINYINT(1) NOT NULL DEFAULT 0,
    Sua      TINYINT(1) NOT NULL DEFAULT 0,
    Xoa      TINYINT(1) NOT NULL DEFAULT 0,
    PRIMARY KEY (UserID, ID_quyen)
);

CREATE TABLE SYS_NguoiDung_Lop (
    UserID INT NOT NULL,
    ID_lop INT NOT NULL,
    PRIMARY KEY (UserID, ID_lop)
);

CREATE TABLE SYS_NhatKy (
    ID_nhat_ky   BIGINT AUTO_INCREMENT PRIMARY KEY,
    Thoi_gian    DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
    UserName     VARCHAR(50)  NULL,
    Loai_su_kien INT          NULL,
    Noi_dung     VARCHAR(500) NULL
);

CREATE TABLE SYS_PhienBan (
    Phien_ban      VARCHAR(20) NOT NULL PRIMARY KEY,
    Ngay_phat_hanh DATETIME    NULL,
    Bat_buoc       TINYINT(1)  NOT NULL DEFAULT 0
);

-- One row per user; UserID 0 holds the default header.
CREATE TABLE SYS_TieuDeBaoCao (
    UserID     INT NOT NULL DEFAULT 0 PRIMARY KEY,
    Ten_bo     VARCHAR(200) NULL,
    Ten_truong VARCHAR(200) NULL,
    Noi_ki     VARCHAR(200) NULL,
    Chuc_danh1 VARCHAR(100) NULL,
    Chuc_danh2 VARCHAR(100) NULL,
    Chuc_danh3 VARCHAR(100) NULL,
    Chuc_danh4 VARCHAR(100) NULL,
    Nguoi_ki1  VARCHAR(100) NULL,
    Nguoi_ki2  VARCHAR(100) NULL,
    Nguoi_ki3  VARCHAR(100) NULL,
    Nguoi_ki4  VARCHAR(100) NULL
);

-- 2. Study structure and catalogues ------------------------------------------------------------

CREATE TABLE STU_He (
    ID_he   INT AUTO_INCREMENT PRIMARY KEY,
    Ten_he  VARCHAR(100) NOT NULL DEFAULT '',
    Ma_hs   VARCHAR(10)  NULL,
    Sap_xep INT          NULL
);

CREATE TABLE STU_Khoa (
    ID_khoa  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_khoa VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_Nganh (
    ID_nganh     INT AUTO_INCREMENT PRIMARY KEY,
    Ma_nganh     VARCHAR(20)  NOT NULL,
    Ten_nganh    VARCHAR(100) NOT NULL DEFAULT '',
    Ten_nganh_En VARCHAR(100) NULL,
    UNIQUE KEY UQ_STU_Nganh_Ma (Ma_nganh)
);

CREATE TABLE STU_ChuyenNganh (
    ID_chuyen_nganh  INT AUTO_INCREMENT PRIMARY KEY,
    ID_nganh         INT          NULL,
    Ma_chuyen_nganh  VARCHAR(20)  NOT NULL,
    Chuyen_nganh     VARCHAR(100) NOT NULL DEFAULT '',
    Chuyen_nganh_En  VARCHAR(100) NULL,
    Ma_hs            VARCHAR(10)  NULL,
    UNIQUE KEY UQ_STU_ChuyenNganh_Ma (Ma_chuyen_nganh),
    KEY IX_STU_ChuyenNganh_Nganh (ID_nganh)
);

CREATE TABLE STU_Khoa_ChuyenNganh (
    ID_khoa         INT NOT NULL,
    ID_chuyen_nganh INT NOT NULL,
    ID_he           INT NOT NULL,
    PRIMARY KEY (ID_khoa, ID_chuyen_nganh, ID_he)
);

CREATE TABLE STU_TrinhDoDaoTao (
    ID_trinh_do  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_trinh_do VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_Tinh (
    ID_tinh  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_tinh VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_HUYEN (
    ID_huyen  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_huyen VARCHAR(100) NOT NULL DEFAULT '',
    ID_tinh   INT NULL,
    KEY IX_STU_HUYEN_Tinh (ID_tinh)
);

CREATE TABLE STU_XAPHUONG (
    ID_xa     INT AUTO_INCREMENT PRIMARY KEY,
    Xa_phuong VARCHAR(100) NOT NULL DEFAULT '',
    ID_huyen  INT NULL,
    KEY IX_STU_XAPHUONG_Huyen (ID_huyen)
);

-- Wards of the off-campus lodging screens.
CREATE TABLE STU_phuong (
    id_phuong  INT AUTO_INCREMENT PRIMARY KEY,
    ten_phuong VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_DanToc (
    ID_dan_toc INT AUTO_INCREMENT PRIMARY KEY,
    Dan_toc    VARCHAR(50) NOT NULL DEFAULT ''
);

CREATE TABLE STU_GioiTinh (
    ID_gioi_tinh INT NOT NULL PRIMARY KEY,     -- 0 Nam, 1 Nữ
    Gioi_tinh    VARCHAR(10) NOT NULL DEFAULT ''
);

CREATE TABLE STU_DoiTuong (
    ID_dt  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_dt VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_KhuVuc (
    ID_kv  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_kv VARCHAR(100) NOT NULL DEFAULT '',
    Ma_kv  VARCHAR(10)  NULL
);

CREATE TABLE STU_DoiTuongHocBong (
    ID_dt_hb   INT AUTO_INCREMENT PRIMARY KEY,
    Ten_dt_hb  VARCHAR(100) NOT NULL DEFAULT '',
    He_so_hbtp DOUBLE       NULL,
    hbtp       TINYINT(1)   NOT NULL DEFAULT 0
);

CREATE TABLE PLAN_GiaoVien (
    ID_cb  INT AUTO_INCREMENT PRIMARY KEY,
    Ho_ten VARCHAR(100) NOT NULL DEFAULT ''
);

-- 3. Classes --------------------------------------------------------------------------------------

CREATE TABLE STU_Lop (
    ID_lop           INT AUTO_INCREMENT PRIMARY KEY,
    ID_he            INT          NULL,
    ID_khoa          INT          NULL,
    Khoa_hoc         INT          NULL,
    ID_nganh         INT          NULL,
    ID_chuyen_nganh  INT          NULL,
    Nien_khoa        VARCHAR(9)   NULL,
    Ten_lop          VARCHAR(20)  NOT NULL DEFAULT '',
    So_sv            INT          NULL,
    Tinh_chat        INT          NULL,
    Lop_chuyen_nganh TINYINT(1)   NOT NULL DEFAULT 0,
    Lop_hanh_chinh   TINYINT(1)   NOT NULL DEFAULT 0,
    Ho_ten_gv        VARCHAR(200) NULL,
    Dien_thoai       VARCHAR(200) NULL,
    Email            VARCHAR(200) NULL,
    Dienthoai_khoa   VARCHAR(200) NULL,
    Tu_thang         VARCHAR(20)  NULL,
    Den_thang        VARCHAR(20)  NULL,
    Ra_truong        TINYINT(1)   NOT NULL DEFAULT 0,
    ID_dt            INT          NULL,
    KEY IX_STU_Lop_He (ID_he),
    KEY IX_STU_Lop_Khoa (ID_khoa),
    KEY IX_STU_Lop_ChuyenNganh (ID_chuyen_nganh)
);

-- 4. Student record and class membership -----------------------------------------------------

CREATE TABLE STU_HoSoSinhVien (
    ID_sv                INT AUTO_INCREMENT PRIMARY KEY,
    Ma_ho_so             VARCHAR(20)  NULL,
    Ma_sv                VARCHAR(20)  NULL,
    SBD                  VARCHAR(20)  NULL,
    Ho_ten               VARCHAR(100) NOT NULL DEFAULT '',
    Ngay_sinh            DATE         NULL,
    ID_gioi_tinh         INT          NULL,
    ID_dan_toc           INT          NULL,
    Ton_giao             VARCHAR(100) NULL,
    CMND                 VARCHAR(30)  NULL,
    Ngay_cap             DATE         NULL,
    Noi_cap              VARCHAR(100) NULL,
    ID_tinh_ns           INT          NULL,
    ID_huyen_ns          INT          NULL,
    Xa_phuong_ns         VARCHAR(30)  NULL,
    Dia_chi_ns           VARCHAR(100) NULL,
    ID_tinh_tt           INT          NULL,
    ID_huyen_tt          INT          NULL,
    Xa_phuong_tt         VARCHAR(30)  NULL,
    Dia_chi_tt           VARCHAR(100) NULL,
    Dia_chi_bao_tin      VARCHAR(100) NULL,
    Dien_thoai_NR        VARCHAR(50)  NULL,
    Dienthoai_canhan     VARCHAR(100) NULL,
    Email                VARCHAR(100) NULL,
    Ho_ten_cha           VARCHAR(200) NULL,
    Ho_ten_me            VARCHAR(200) NULL,
    Nghe_nghiep_cha      VARCHAR(200) NULL,
    Nghe_nghiep_me       VARCHAR(200) NULL,
    Dienthoai_canhan_cha VARCHAR(200) NULL,
    Ten_truong_THPT      VARCHAR(200) NULL,
    Dia_chi_THPT         VARCHAR(200) NULL,
    Nam_tot_nghiep       INT          NULL,
    ID_he                INT          NULL,
    ID_chuyen_nganh      INT          NULL,
    Nganh_tuyen_sinh     INT          NULL,
    Nganh_tuyen_sinh_NV2 INT          NULL,
    ID_doi_tuong_TS      INT          NULL,
    ID_khu_vuc_TS        INT          NULL,
    Doi_tuong_TS         INT          NULL,
    ID_doi_tuong_TC      INT          NULL,
    Diem1                DOUBLE       NULL,
    Diem2                DOUBLE       NULL,
    Diem3                DOUBLE       NULL,
    Diem4                DOUBLE       NULL,
    Tong_diem            DOUBLE       NULL,
    Tong_diem_TN         DOUBLE       NULL,
    Diem_quy_doi_TN      DOUBLE       NULL,
    Khoi_thi             VARCHAR(10)  NULL,
    Nguoi_gioi_thieu     VARCHAR(100) NULL,
    Nguon_du_lieu        INT          NULL,
    UserName_tiep_nhan   VARCHAR(100) NULL,
    UserID_tiep_nhan     INT          NULL,
    Ngay_dang_ky         DATE         NULL,
    Ngay_vao_doan        DATE         NULL,
    Ngay_vao_dang        DATE         NULL,
    Ghi_chu              VARCHAR(1000) NULL,
    Nam_nhap_hoc         INT          NULL,
    Giay_chung_nhan      TINYINT(1)   NOT NULL DEFAULT 0,
    Dang_ki_hoc_toi      TINYINT(1)   NOT NULL DEFAULT 0,
    Co_so                TINYINT(1)   NOT NULL DEFAULT 0,
    Anh                  MEDIUMBLOB   NULL,
    Trung_tuyen          TINYINT(1)   NOT NULL DEFAULT 0,
    So_qd                VARCHAR(20)  NULL,
    Da_nhap_truong       TINYINT(1)   NOT NULL DEFAULT 0,
    Dang_ky_hoc          INT          NULL,
    SV_ngoai_tinh        TINYINT(1)   NOT NULL DEFAULT 0,
    Ngay_nhap_hoc        DATE         NULL,
    Lop                  VARCHAR(20)  NULL,
    KEY IX_STU_HoSoSinhVien_MaHoSo (Ma_ho_so),
    KEY IX_STU_HoSoSinhVien_MaSv (Ma_sv),
    KEY IX_STU_HoSoSinhVien_Nam (Nam_nhap_hoc)
);

-- Applicants are kept in STU_HoSoSinhVien; the "Temp" name is the same rows.
CREATE VIEW STU_hososinhvienTemp AS SELECT * FROM STU_HoSoSinhVien;

CREATE TABLE STU_DanhSach (
    ID_sv           INT NOT NULL,
    ID_lop          INT NOT NULL,
    Active          TINYINT(1)   NOT NULL DEFAULT 1,
    Da_tot_nghiep   TINYINT(1)   NOT NULL DEFAULT 0,
    Mat_khau        VARCHAR(100) NULL,
    Ngoai_ngan_sach TINYINT(1)   NOT NULL DEFAULT 0,
    Trang_thai      INT          NOT NULL DEFAULT 0,   -- 0 = studying
    PRIMARY KEY (ID_sv, ID_lop),
    KEY IX_STU_DanhSach_Lop (ID_lop)
);

-- 5. Documents handed in -------------------------------------------------------------------------

CREATE TABLE STU_LoaiGiayTo (
    ID_giay_to   INT AUTO_INCREMENT PRIMARY KEY,
    Ma_giay_to   VARCHAR(20)  NULL,
    Ten_giay_to  VARCHAR(200) NOT NULL DEFAULT '',
    ID_he        INT          NULL,
    Nam_nhap_hoc INT          NULL,
    So_luong     INT          NULL
);

CREATE TABLE STU_HoSoNop (
    ID_sv       INT NOT NULL,
    ID_giay_to  INT NOT NULL,
    Ban_chinh   TINYINT(1)   NOT NULL DEFAULT 0,
    Ban_sao     TINYINT(1)   NOT NULL DEFAULT 0,
    Ghi_chu_nop VARCHAR(200) NULL,
    Da_tra      TINYINT(1)   NOT NULL DEFAULT 0,
    Ngay_tra    DATE         NULL,
    Ghi_chu_tra VARCHAR(200) NULL,
    PRIMARY KEY (ID_sv, ID_giay_to)
);

-- 6. Admissions ------------------------------------------------------------------------------------

CREATE TABLE STU_MAHOSO (
    Ma_ho_so        VARCHAR(20) NOT NULL PRIMARY KEY,
    Nam             INT NULL,
    ID_he           INT NULL,
    ID_chuyen_nganh INT NULL
);

CREATE TABLE STU_ChiTieu_TS (
    ID_ct     INT AUTO_INCREMENT PRIMARY KEY,
    Ho_ten_gv VARCHAR(100) NOT NULL DEFAULT '',
    So_ct_gv  INT NULL,
    Nam_ct    INT NULL
);

CREATE TABLE STU_HocPhiNhapHoc_KhuVuc (
    ID_he          INT NOT NULL,
    ID_kv          INT NOT NULL,
    Nam_tuyen_sinh INT NOT NULL,
    So_tien        DECIMAL(18,0) NULL,
    PRIMARY KEY (ID_he, ID_kv, Nam_tuyen_sinh)
);

CREATE TABLE STU_HocPhiNhapHoc_DoiTuong (
    ID_he               INT NOT NULL,
    ID_dt               INT NOT NULL,
    Nam_tuyen_sinh      INT NOT NULL,
    Phan_tram_mien_giam INT NULL,
    PRIMARY KEY (ID_he, ID_dt, Nam_tuyen_sinh)
);

CREATE TABLE STU_HocPhiNhapHoc_ChuyenNganh (
    ID_he               INT NOT NULL,
    ID_chuyen_nganh     INT NOT NULL,
    Nam_tuyen_sinh      INT NOT NULL,
    Phan_tram_mien_giam INT NULL,
    PRIMARY KEY (ID_he, ID_chuyen_nganh, Nam_tuyen_sinh)
);

CREATE TABLE STU_HocPhiNhapHoc_TrinhDoTN (
    ID_he               INT NOT NULL,
    ID_trinh_do         INT NOT NULL,
    Nam_tuyen_sinh      INT NOT NULL,
    Phan_tram_mien_giam INT NULL,
    PRIMARY KEY (ID_he, ID_trinh_do, Nam_tuyen_sinh)
);

CREATE TABLE STU_KhoanNop_NhapHoc (
    ID_khoan_nop     INT AUTO_INCREMENT PRIMARY KEY,
    Ten_khoan_nop    VARCHAR(200) NOT NULL DEFAULT '',
    Nganh_tuyen_sinh VARCHAR(100) NULL,
    ID_he            INT NULL
);

-- 7. Enrolment fees --------------------------------------------------------------------------------

CREATE TABLE STU_LoaiThuChi (
    ID_thu_chi              INT AUTO_INCREMENT PRIMARY KEY,
    Ten_thu_chi             VARCHAR(200) NOT NULL DEFAULT '',
    So_tien                 DECIMAL(18,0) NULL,
    Khoan_thu_khac_nhap_hoc TINYINT(1) NOT NULL DEFAULT 0
);

CREATE TABLE STU_BienLaiThu (
    ID_bien_lai INT AUTO_INCREMENT PRIMARY KEY,
    ID_sv       INT NULL,
    Hoc_ky      INT NULL,
    Nam_hoc     VARCHAR(9) NULL,
    Dot_thu     INT NULL,
    Lan_thu     INT NULL,
    Ngay_thu    DATE NULL,
    Noi_dung    VARCHAR(200) NULL,
    So_tien     DECIMAL(18,0) NULL,
    Nguoi_thu   VARCHAR(50) NULL,
    Ngoai_te    VARCHAR(10) NULL,
    Thu_chi     TINYINT(1) NOT NULL DEFAULT 0,
    KEY IX_STU_BienLaiThu_Sv (ID_sv)
);

CREATE TABLE STU_BienLaiThuChiTiet (
    ID_bien_lai INT NOT NULL,
    ID_thu_chi  INT NOT NULL,
    So_tien     DECIMAL(18,0) NULL,
    PRIMARY KEY (ID_bien_lai, ID_thu_chi)
);

-- 8. Class officers ------------------------------------------------------------------------------------

CREATE TABLE STU_ChucDanh (
    ID_chuc_danh INT AUTO_INCREMENT PRIMARY KEY,
    Chuc_danh    VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_CanBoLop (
    ID_sv             INT NOT NULL,
    Nam_bat_dau       INT NOT NULL,
    ID_chuc_danh      INT NOT NULL,
    ID_chuc_danh_kiem INT NULL,
    PRIMARY KEY (ID_sv, Nam_bat_dau, ID_chuc_danh)
);

-- 9. Rewards, discipline, leaving school ---------------------------------------------------------

CREATE TABLE STU_CapKhenThuongKyLuat (
    ID_cap  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_cap VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_LoaiKhenThuong (
    ID_loai_khen_thuong INT AUTO_INCREMENT PRIMARY KEY,
    Hinh_thuc           VARCHAR(200) NOT NULL DEFAULT ''
);

CREATE TABLE STU_HanhVi (
    ID_hanh_vi INT AUTO_INCREMENT PRIMARY KEY,
    Hanh_vi    VARCHAR(200) NOT NULL DEFAULT ''
);

CREATE TABLE STU_XuLy (
    ID_xu_ly INT AUTO_INCREMENT PRIMARY KEY,
    Xu_ly    VARCHAR(200) NOT NULL DEFAULT ''
);

CREATE TABLE STU_KhenThuong (
    ID_khen_thuong      INT AUTO_INCREMENT PRIMARY KEY,
    So_QD               VARCHAR(50)  NULL,
    Ngay_QD             DATE         NULL,
    ID_cap              INT          NULL,
    ID_loai_khen_thuong INT          NULL,
    Noi_dung            VARCHAR(500) NULL,
    Hoc_ky              INT          NULL,
    Nam_hoc             VARCHAR(9)   NULL
);

CREATE TABLE STU_KhenThuongSinhVien (
    ID_khen_thuong INT NOT NULL,
    ID_sv          INT NOT NULL,
    PRIMARY KEY (ID_khen_thuong, ID_sv),
    KEY IX_STU_KhenThuongSinhVien_Sv (ID_sv)
);

CREATE TABLE STU_KyLuat (
    ID_ky_luat INT AUTO_INCREMENT PRIMARY KEY,
    So_QD      VARCHAR(50)  NULL,
    Ngay_QD    DATE         NULL,
    ID_hanh_vi INT          NULL,
    ID_xu_ly   INT          NULL,
    Noi_dung   VARCHAR(500) NULL,
    Hoc_ky     INT          NULL,
    Nam_hoc    VARCHAR(9)   NULL
);

CREATE TABLE STU_KyLuatSinhVien (
    ID_ky_luat  INT NOT NULL,
    ID_sv       INT NOT NULL,
    Xoa_ky_luat TINYINT(1)   NOT NULL DEFAULT 0,
    Ngay_xoa    DATE         NULL,
    Lydo_xoa    VARCHAR(200) NULL,
    PRIMARY KEY (ID_ky_luat, ID_sv),
    KEY IX_STU_KyLuatSinhVien_Sv (ID_sv)
);

CREATE TABLE MARK_QuyetDinhThoiHoc (
    ID_qd   INT AUTO_INCREMENT PRIMARY KEY,
    ID_sv   INT          NULL,
    So_qd   VARCHAR(50)  NULL,
    Ngay_qd DATE         NULL,
    Hoc_ky  INT          NULL,
    Nam_hoc VARCHAR(9)   NULL,
    Loai_qd INT          NULL,     -- 1 Bảo lưu, 2 Xóa tên, 4 Xét học tiếp
    Ly_do   VARCHAR(200) NULL,
    KEY IX_MARK_QuyetDinhThoiHoc_Sv (ID_sv)
);

-- 10. Dormitory, lodging, social activities, print log ---------------------------------------

CREATE TABLE PLAN_CoSo (
    ID_co_so  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_co_so VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_ToaNhaKyTucXa (
    ID_nha_KTX INT AUTO_INCREMENT PRIMARY KEY,
    Ten_nha    VARCHAR(100) NOT NULL DEFAULT '',
    ID_co_so   INT NULL
);

CREATE TABLE PLAN_TANG (
    ID_TANG  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_tang VARCHAR(50) NOT NULL DEFAULT ''
);

CREATE TABLE STU_PhongKyTucXa (
    ID_phong_KTX  INT AUTO_INCREMENT PRIMARY KEY,
    So_phong_KTX  VARCHAR(20)  NOT NULL DEFAULT '',
    ID_nha_KTX    INT          NULL,
    ID_tang_KTX   INT          NULL,
    Suc_chua      INT          NOT NULL DEFAULT 0,
    Thiet_bi      VARCHAR(200) NULL,
    UNIQUE KEY UQ_STU_PhongKyTucXa (ID_nha_KTX, ID_tang_KTX, So_phong_KTX)
);

CREATE TABLE STU_NoiNgoaiTru (
    ID_sv        INT NOT NULL,
    Tu_ngay      DATE NOT NULL,
    Den_ngay     DATE NULL,                  -- NULL = still there
    Trang_thai   INT NULL,                   -- 1 dorm, 0 off campus
    ID_phong_ktx INT NULL,
    Dia_chi      VARCHAR(50) NULL,
    Ten_chu_ho   VARCHAR(50) NULL,
    Dien_thoai   VARCHAR(50) NULL,
    ID_phuong    INT NULL,
    Ghi_chu      VARCHAR(50) NULL,
    PRIMARY KEY (ID_sv, Tu_ngay)
);

CREATE TABLE STU_HoatDongXaHoi (
    ID_hd_xh    INT AUTO_INCREMENT PRIMARY KEY,
    ID_sv       INT         NULL,
    Ngay_thang  DATE        NULL,
    Ket_qua     VARCHAR(50) NULL,
    Diem_thuong INT         NULL,
    Noi_dung    VARCHAR(50) NULL,
    Hoc_ky      INT         NULL,
    Nam_hoc     VARCHAR(9)  NULL,
    KEY IX_STU_HoatDongXaHoi_Sv (ID_sv)
);

CREATE TABLE Stu_GiayToXacNhanSV (
    ID_giay_to  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_giay_to VARCHAR(200) NOT NULL DEFAULT ''
);

CREATE TABLE STU_NhatKyIn (
    ID_nhat_ky INT AUTO_INCREMENT PRIMARY KEY,
    UserName   VARCHAR(50)  NULL,
    ID_giay_to INT          NULL,
    ID_sv      INT          NULL,
    Ma_so      VARCHAR(20)  NULL,
    Ngay_in    DATETIME     NULL,
    Trang_thai TINYINT(1)   NOT NULL DEFAULT 1,   -- 1 = not deleted
    Ngay_xoa   DATETIME     NULL,
    Ghi_chu    VARCHAR(200) NULL
);

-- 11. Conduct scores and scholarships ----------------------------------------------------------

CREATE TABLE MARK_DiemRenLuyen (
    ID_sv   INT        NOT NULL,
    Nam_hoc VARCHAR(9) NOT NULL,
    Hoc_ky  INT        NOT NULL,
    Diem    DOUBLE     NULL,
    PRIMARY KEY (ID_sv, Nam_hoc, Hoc_ky)
);

CREATE TABLE STU_XeploaiRenLuyen (
    ID_xep_loai INT AUTO_INCREMENT PRIMARY KEY,
    Xep_loai    VARCHAR(50) NOT NULL DEFAULT '',
    Tu_diem     DOUBLE NULL,
    Den_diem    DOUBLE NULL
);

CREATE TABLE STU_KKHT (
    ID_kkht  INT AUTO_INCREMENT PRIMARY KEY,
    Ten_kkht VARCHAR(100) NOT NULL DEFAULT '',
    So_tien  DECIMAL(18,0) NULL,
    He_so    DOUBLE NULL
);

CREATE TABLE STU_Hoc_bong (
    ID_sv           INT        NOT NULL,
    Hoc_ky          INT        NOT NULL,
    Nam_hoc         VARCHAR(9) NOT NULL,
    ID_kkht         INT        NULL,
    So_tien         DECIMAL(18,0) NULL,
    Ghi_chu         VARCHAR(200) NULL,
    Phan_tram_huong INT        NULL,
    TBCHT           DOUBLE     NULL,
    TBC_RL          DOUBLE     NULL,
    Xep_loai        VARCHAR(50) NULL,
    Xep_loai_RL     VARCHAR(50) NULL,
    PRIMARY KEY (ID_sv, Hoc_ky, Nam_hoc)
);

CREATE TABLE ACC_LoaiQuy (
    ID_quy   INT AUTO_INCREMENT PRIMARY KEY,
    Loai_quy VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE STU_QuyHocBong (
    ID_hb            INT AUTO_INCREMENT PRIMARY KEY,
    ID_nganh         INT NULL,
    Tu_khoa          INT NULL,
    Hoc_ky           INT NULL,
    Nam_hoc          VARCHAR(9) NULL,
    Sotien_ngansach  DECIMAL(18,0) NULL,
    So_tien_xuat_sac DECIMAL(18,0) NULL,
    So_tien_gioi     DECIMAL(18,0) NULL,
    So_tien_kha      DECIMAL(18,0) NULL,
    ID_lops          VARCHAR(1000) NULL,     -- comma list of ID_lop
    ID_quy           INT NULL
);

CREATE TABLE STU_QuyHocBongKetQua (
    ID_hb           INT NOT NULL PRIMARY KEY,
    Sotien_ngansach DECIMAL(18,0) NULL,
    Xuat_sac        INT NULL,
    Gioi            INT NULL,
    Kha             INT NULL,
    Tong_chi        DECIMAL(18,0) NULL,
    Ghi_chu         VARCHAR(200) NULL
);

CREATE TABLE STU_PhanLoaiHocBong (
    ID_nganh INT        NOT NULL,
    Khoa_hoc INT        NOT NULL,
    Hoc_ky   INT        NOT NULL,
    Nam_hoc  VARCHAR(9) NOT NULL,
    ID_xep_loai_hb INT  NOT NULL DEFAULT 0,
    HB_HT    DECIMAL(18,0) NULL,
    PRIMARY KEY (ID_nganh, Khoa_hoc, Hoc_ky, Nam_hoc, ID_xep_loai_hb)
);

CREATE TABLE STU_DanhSachHocBong (
    ID_phan_bo         INT NOT NULL,     -- STU_QuyHocBong.ID_hb
    ID_sv              INT NOT NULL,
    ID_xep_loai_hb     INT NULL,         -- 1 XS, 2 Giỏi, 3 Khá
    ID_xep_loai_HT     INT NULL,
    ID_xep_loai_RL     INT NULL,
    TBCHT10            DOUBLE NULL,
    Diem_thuong        DOUBLE NULL,
    Tong_so_tin_chi_dk INT NULL,
    Tong_diem_rl       DOUBLE NULL,
    Dat_hb             TINYINT(1) NOT NULL DEFAULT 0,
    So_tien_hoc_bong   DECIMAL(18,0) NULL,
    PRIMARY KEY (ID_phan_bo, ID_sv)
);

CREATE TABLE STU_QuyHocBongPhanBo (
    ID_hb  INT NOT NULL,
    ID_lop INT NOT NULL,
    PRIMARY KEY (ID_hb, ID_lop)
);
