-- Seed rows: the administrator account, the permissions of the main window, the catalogue rows
-- whose IDs the code hard-codes, and a small coherent set of sample data.

SET NAMES utf8mb4;

-- Account admin / admin (password stored as lowercase hex SHA-256) ------------------------------
INSERT INTO SYS_nguoiDung (UserID, UserName, Mat_khau, FullName, Email, ID_dv, ID_Bomon, Loai_nguoi_dung, Active) VALUES
(1, 'admin', SHA2('admin', 256), N'Quản trị hệ thống', 'admin@drarirex.edu.vn', 'P1', 1, 0, 1);

-- Permission groups: the ribbon pages of frmESS_Main.Load_chuc_nang -------------------------
INSERT INTO SYS_NhomQuyen (ID_nhom_quyen, Ten_nhom_quyen, Sap_xep) VALUES
(8,  N'Tiếp nhận hồ sơ nhập trường', 1),
(1,  N'Tuyển sinh', 2),
(3,  N'Quản lý hồ sơ sinh viên', 3),
(6,  N'Xét học bổng', 4),
(4,  N'Tra cứu và tìm kiếm', 5),
(5,  N'Tổng hợp báo cáo', 6),
(19, N'Báo cáo thống kê', 7),
(2,  N'Quản lý danh mục', 8);

-- One permission per Case of frmESS_Main.Show_form, in Case order, caption from its comment ----
INSERT INTO SYS_Quyen (ID_quyen, Ten_quyen, ID_nhom_quyen, Sap_xep) VALUES
(11201,  N'Quản lý hệ đào tạo', 2, 1),
(112025, N'Quản lý khoa-chuyên ngành', 2, 2),
(11203,  N'Quản lý chuyên ngành', 2, 3),
(11204,  N'Quản lý các cấp khen thưởng kỷ luật', 2, 4),
(11205,  N'Quản lý loại rèn luyện', 2, 5),
(11206,  N'Quản lý các cấp rèn luyện', 2, 6),
(11207,  N'Quản lý chức danh sinh viên', 2, 7),
(11208,  N'Quản lý dân tộc', 2, 8),
(11209,  N'Quản lý tỉnh, thành phố', 2, 9),
(112010, N'Quản lý Quận/Huyện', 2, 10),
(112011, N'Quản lý đối tượng', 2, 11),
(112012, N'Quản lý đối tượng hưởng học bổng', 2, 12),
(112013, N'Quản lý hành vi', 2, 13),
(112014, N'Quản lý khu vực', 2, 14),
(112015, N'Quản lý giấy tờ nộp', 2, 15),
(112016, N'Quản lý loại khen thưởng kỷ luật', 2, 16),
(112017, N'Quản lý các hình thức xử lý', 2, 17),
(112018, N'Quản lý các Nhóm đối tượng', 2, 18),
(112019, N'Quản lý các Tiêu đề báo cáo', 2, 19),
(112020, N'Quản lý khoa', 2, 20),
(112021, N'Đổi password', 2, 21),
(1006,   N'Quản lý giấy tờ gửi giấy báo nhập học', 1, 22),
(1007,   N'Quản lý chỉ tiêu tuyển sinh', 1, 23),
(1005,   N'Quản lý khoản nộp, dịch vụ', 1, 24),
(117314, N'Thống kê sinh viên bị kỷ luật', 19, 25),
(117315, N'Thống kê sinh viên khen thưởng', 19, 26),
(117316, N'Thống kê hồ sơ sinh viên', 19, 27),
(117317, N'Thống kê hạnh kiểm rèn luyện', 19, 28),
(117318, N'Thống kê ban đại diện', 19, 29),
(117319, N'Thống kê sĩ số', 19, 30),
(11232,  N'Danh sách sinh viên ngoài ngân sách', 3, 31),
(11221,  N'Chuyển Dữ Liệu Từ ESS Cũ', 8, 32),
(1004,   N'Gọi nhập học', 8, 33),
(11225,  N'Đưa các phiếu thu lên kế toán', 8, 34),
(1003,   N'In giấy báo trúng tuyển', 1, 35),
(11223,  N'Quản lý lớp', 3, 36),
(11224,  N'Phân lớp cho sinh viên', 8, 37),
(11226,  N'Lập mã sinh viên', 8, 38),
(11227,  N'Import ảnh', 8, 39),
(11228,  N'Đăng ký tuyển sinh mới', 1, 40),
(1001,   N'Quản lý gói đăng ký tuyển sinh', 1, 41),
(1002,   N'Xét duyệt sinh viên đăng ký', 1, 42),
(11231,  N'Danh sách lớp', 3, 43),
(11233,  N'Nhập giấy tờ nhận', 8, 44),
(11234,  N'Giấy tờ trả', 8, 45),
(11236,  N'Quản lý đối tượng chính sách', 3, 46),
(11237,  N'Quản lý đối tượng trợ cấp', 3, 47),
(11238,  N'Khen thưởng', 3, 48),
(11239,  N'Kỷ luật', 3, 49),
(112391, N'QĐ thôi học', 3, 50),
(112392, N'Quyết định thôi học tổng hợp', 3, 51),
(11240,  N'Quản lý lớp tín chỉ', 3, 52),
(112310, N'Nhập sinh viên nội trú, ngoại trú', 3, 53),
(112311, N'Điểm rèn luyện sinh viên', 3, 54),
(112312, N'Hoạt động đoàn thể xã hội', 3, 55),
(112314, N'Nhập đăng ký môn học nhanh', 3, 56),
(112315, N'Nhập đăng ký môn học nhanh', 3, 57),
(112316, N'Nhập điểm rèn luyện lớp tín chỉ', 3, 58),
(112317, N'Danh sách vay vốn ngân hàng', 3, 59),
(11241,  N'Tìm kiếm đơn giản', 4, 60),
(11242,  N'Tra cứu tìm kiếm nâng cao', 4, 61),
(11251,  N'Điểm rèn luyện kỳ', 3, 62),
(11252,  N'Điểm rèn luyện năm', 3, 63),
(11253,  N'Điểm rèn luyện toàn khóa', 3, 64),
(11254,  N'Danh hiệu thi đua cá nhân', 3, 65),
(11255,  N'Danh hiệu thi đua tập thể', 3, 66),
(11256,  N'Tham số hệ thống', 2, 67),
(11257,  N'Danh hiệu thi đua cá nhân năm học', 3, 68),
(522,    N'Quản lý đối tượng hưởng học bổng', 6, 69),
(523,    N'Phân loại hưởng học bổng', 6, 70),
(531,    N'Quỹ học bổng', 6, 71),
(533,    N'Lập danh sách trợ cấp học bổng', 6, 72),
(534,    N'Xét học bổng', 6, 73),
(535,    N'Quản lý học bổng', 6, 74),
(112022, N'Quản lý tòa nhà ký túc xá', 2, 75),
(112024, N'Quản lý tầng ký túc xá', 2, 76),
(112023, N'Quản lý phòng ký túc xá', 2, 77),
(117320, N'Quản lý cán bộ lớp', 3, 78),
(112026, N'Quản lý phường xã trung tâm', 2, 79),
(110601, N'Quỹ học bổng', 6, 80),
(110602, N'Xét học bổng', 6, 81),
(112027, N'Tổng hợp các khoản nộp bước nhập học', 8, 82);

-- admin holds every right on every permission
INSERT INTO SYS_NguoiDung_Quyen (UserID, ID_quyen, Luu, Them, Sua, Xoa)
SELECT 1, ID_quyen, 1, 1, 1, 1 FROM SYS_Quyen;

INSERT INTO SYS_PhienBan (Phien_ban, Ngay_phat_hanh, Bat_buoc) VALUES ('1.0.0', '2026-09-01 00:00:00', 0);

-- Default report header (UserID 0)
INSERT INTO SYS_TieuDeBaoCao (UserID, Ten_bo, Ten_truong, Noi_ki, Chuc_danh1, Chuc_danh2, Chuc_danh3, Chuc_danh4,
                              Nguoi_ki1, Nguoi_ki2, Nguoi_ki3, Nguoi_ki4) VALUES
(0, N'BỘ LAO ĐỘNG - THƯƠNG BINH VÀ XÃ HỘI', N'TRƯỜNG CAO ĐẲNG KỸ THUẬT DRARIREX', N'TP. Hồ Chí Minh',
 N'HIỆU TRƯỞNG', N'TRƯỞNG PHÒNG CÔNG TÁC HSSV', N'KẾ TOÁN TRƯỞNG', N'NGƯỜI LẬP BIỂU',
 N'Trần Minh Quang', N'Lê Thị Thu Hà', N'Phạm Văn Lộc', N'Nguyễn Thị Mai');

-- Catalogues whose IDs the code hard-codes -----------------------------------------------------
-- Levels: 9 = trung cấp, 10-16 = cao đẳng (10 is the default choice), 16 = high-quality,
-- 21 = pupils' card like 9, 29 / 30 = the fixed columns of the admission summaries.
INSERT INTO STU_He (ID_he, Ten_he, Ma_hs, Sap_xep) VALUES
(29, N'Cao đẳng', 'CD', 1),
(30, N'Trung cấp', 'TC', 2),
(10, N'Cao đẳng nghề', 'CN', 3),
(16, N'Cao đẳng chất lượng cao', 'CL', 4),
(9,  N'Trung cấp chuyên nghiệp', 'TP', 5),
(21, N'Trung cấp nghề', 'TN', 6);

-- Prior education: 3, 11, 12 = THCS; 6 = THPT
INSERT INTO STU_TrinhDoDaoTao (ID_trinh_do, Ten_trinh_do) VALUES
(3,  N'Tốt nghiệp THCS'),
(6,  N'Tốt nghiệp THPT'),
(11, N'Tốt nghiệp THCS (học văn hóa THPT)'),
(12, N'Hoàn thành chương trình THCS');

-- Ethnicities: 27 Kinh, 29 Khơ-me, 48 Chăm, 79 Hoa
INSERT INTO STU_DanToc (ID_dan_toc, Dan_toc) VALUES
(27, N'Kinh'), (29, N'Khơ-me'), (48, N'Chăm'), (79, N'Hoa'), (3, N'Tày');

INSERT INTO STU_GioiTinh (ID_gioi_tinh, Gioi_tinh) VALUES (0, N'Nam'), (1, N'Nữ');

-- Priority groups: 1-5 earn 2.0 points, 6-10 earn 1.0
INSERT INTO STU_DoiTuong (ID_dt, Ten_dt) VALUES
(1, N'Đối tượng 01 - Ưu tiên 1'), (2, N'Đối tượng 02 - Ưu tiên 1'), (3, N'Đối tượng 03 - Ưu tiên 1'),
(4, N'Đối tượng 04 - Ưu tiên 1'), (5, N'Đối tượng 04b - Ưu tiên 1'),
(6, N'Đối tượng 05 - Ưu tiên 2'), (7, N'Đối tượng 06 - Ưu tiên 2'), (8, N'Đối tượng 07 - Ưu tiên 2'),
(9, N'Đối tượng 06b - Ưu tiên 2'), (10, N'Đối tượng 07b - Ưu tiên 2');

-- Areas: 1 earns 1.5 points, 4 earns 0.5, 5 earns 1.0
INSERT INTO STU_KhuVuc (ID_kv, Ten_kv, Ma_kv) VALUES
(1, N'Khu vực 1', 'KV1'), (3, N'Khu vực 3', 'KV3'), (4, N'Khu vực 2', 'KV2'), (5, N'Khu vực 2 - nông thôn', 'KV2-NT');

-- Provinces: 10 is the default choice
INSERT INTO STU_Tinh (ID_tinh, Ten_tinh) VALUES
(1, N'Hà Nội'), (10, N'TP. Hồ Chí Minh'), (12, N'Long An'), (14, N'Đồng Nai');

INSERT INTO STU_HUYEN (ID_huyen, Ten_huyen, ID_tinh) VALUES
(1, N'Quận 1', 10), (2, N'Quận Bình Thạnh', 10), (3, N'Thành phố Thủ Đức', 10),
(4, N'Huyện Bến Lức', 12), (5, N'Quận Ba Đình', 1), (6, N'Thành phố Biên Hòa', 14);

INSERT INTO STU_XAPHUONG (ID_xa, Xa_phuong, ID_huyen) VALUES
(1, N'Phường Bến Nghé', 1), (2, N'Phường Đa Kao', 1), (3, N'Phường 25', 2), (4, N'Phường Linh Trung', 3),
(5, N'Thị trấn Bến Lức', 4), (6, N'Phường Điện Biên', 5), (7, N'Phường Tân Phong', 6);

INSERT INTO STU_phuong (id_phuong, ten_phuong) VALUES
(1, N'Phường Linh Trung'), (2, N'Phường Linh Tây'), (3, N'Phường 25');

-- Allowance groups: 39 = tuition exemption (amount from the fee), others from STU_KKHT row 7
INSERT INTO STU_DoiTuongHocBong (ID_dt_hb, Ten_dt_hb, He_so_hbtp, hbtp) VALUES
(1, N'Trợ cấp xã hội - mồ côi', 1, 0),
(2, N'Trợ cấp xã hội - hộ nghèo', 1, 0),
(3, N'Trợ cấp xã hội - khuyết tật', 1, 0),
(39, N'Miễn, giảm học phí', 1, 1);

-- Scholarship kinds: 1/4 Khá, 2/5 Giỏi, 3/6 Xuất sắc, 7 = fixed monthly allowance
INSERT INTO STU_KKHT (ID_kkht, Ten_kkht, So_tien, He_so) VALUES
(1, N'Học bổng loại Khá', 800000, 1),
(2, N'Học bổng loại Giỏi', 1000000, 1),
(3, N'Học bổng loại Xuất sắc', 1200000, 1),
(4, N'Khuyến khích học tập loại Khá', 700000, 1),
(5, N'Khuyến khích học tập loại Giỏi', 900000, 1),
(6, N'Khuyến khích học tập loại Xuất sắc', 1100000, 1),
(7, N'Trợ cấp xã hội', 140000, 1);

-- Conduct bands, highest first: a score of 0 takes the last row
INSERT INTO STU_XeploaiRenLuyen (ID_xep_loai, Xep_loai, Tu_diem, Den_diem) VALUES
(1, N'Xuất sắc', 89, 100), (2, N'Tốt', 79, 89), (3, N'Khá', 69, 79), (4, N'Trung bình khá', 59, 69),
(5, N'Trung bình', 49, 59), (6, N'Yếu', 29, 49), (7, N'Kém', 0, 29);

-- Study structure ---------------------------------------------------------------------------------
INSERT INTO STU_Khoa (ID_khoa, Ten_khoa) VALUES
(1, N'Khoa Công nghệ thông tin'), (2, N'Khoa Kinh tế'), (3, N'Khoa Dược'), (4, N'Khoa Điện - Điện tử');

INSERT INTO STU_Nganh (ID_nganh, Ma_nganh, Ten_nganh, Ten_nganh_En) VALUES
(1, '6480201', N'Công nghệ thông tin', 'Information Technology'),
(2, '6340301', N'Kế toán', 'Accounting'),
(3, '6720201', N'Dược', 'Pharmacy'),
(4, '6520227', N'Điện công nghiệp', 'Industrial Electricity');

INSERT INTO STU_ChuyenNganh (ID_chuyen_nganh, ID_nganh, Ma_chuyen_nganh, Chuyen_nganh, Chuyen_nganh_En, Ma_hs) VALUES
(1, 1, '6480201', N'Công nghệ thông tin', 'Information Technology', 'CNT'),
(2, 2, '6340301', N'Kế toán', 'Accounting', 'KTO'),
(3, 3, '6720201', N'Dược', 'Pharmacy', 'DUO'),
(4, 4, '6520227', N'Điện công nghiệp', 'Industrial Electricity', 'DCN');

INSERT INTO STU_Khoa_ChuyenNganh (ID_khoa, ID_chuyen_nganh, ID_he) VALUES
(1, 1, 29), (1, 1, 10), (2, 2, 29), (2, 2, 30), (3, 3, 30), (3, 3, 9), (4, 4, 10), (4, 4, 30);

INSERT INTO PLAN_GiaoVien (ID_cb, Ho_ten) VALUES
(1, N'Nguyễn Văn Hùng'), (2, N'Trần Thị Lan'), (3, N'Lê Quốc Bảo'), (4, N'Phạm Thị Hồng');

INSERT INTO STU_Lop (ID_lop, ID_he, ID_khoa, Khoa_hoc, ID_nganh, ID_chuyen_nganh, Nien_khoa, Ten_lop, So_sv, Tinh_chat,
                     Lop_chuyen_nganh, Lop_hanh_chinh, Ho_ten_gv, Dien_thoai, Email, Dienthoai_khoa, Tu_thang, Den_thang, Ra_truong, ID_dt) VALUES
(1, 29, 1, 2026, 1, 1, '2026-2029', 'CD26CNTT1', 40, 1, 0, 1, N'Nguyễn Văn Hùng', '0903123456', 'hung.nv@drarirex.edu.vn', '0283 8123 456', '09/2026', '06/2029', 0, 1),
(2, 30, 2, 2026, 2, 2, '2026-2028', 'TC26KT1',   35, 1, 0, 1, N'Trần Thị Lan', '0913222333', 'lan.tt@drarirex.edu.vn', '0283 8123 457', '09/2026', '06/2028', 0, 2),
(3, 10, 4, 2025, 4, 4, '2025-2028', 'CN25DCN1',  35, 1, 0, 1, N'Lê Quốc Bảo', '0988777666', 'bao.lq@drarirex.edu.vn', '0283 8123 458', '09/2025', '06/2028', 0, 3),
(4, 9,  3, 2025, 3, 3, '2025-2027', 'TC25DUOC1', 40, 1, 0, 1, N'Phạm Thị Hồng', '0977555444', 'hong.pt@drarirex.edu.vn', '0283 8123 459', '09/2025', '06/2027', 0, 4),
(5, 29, 1, 2022, 1, 1, '2022-2025', 'CD22CNTT1', 40, 1, 0, 1, N'Nguyễn Văn Hùng', '0903123456', 'hung.nv@drarirex.edu.vn', '0283 8123 456', '09/2022', '06/2025', 1, 1);

INSERT INTO SYS_NguoiDung_Lop (UserID, ID_lop) SELECT 1, ID_lop FROM STU_Lop;

-- Students (ID_chuyen_nganh receives the faculty choice of the admission form; here the IDs agree)
INSERT INTO STU_HoSoSinhVien (ID_sv, Ma_ho_so, Ma_sv, SBD, Ho_ten, Ngay_sinh, ID_gioi_tinh, ID_dan_toc, Ton_giao, CMND, Ngay_cap, Noi_cap,
    ID_tinh_ns, ID_huyen_ns, Dia_chi_ns, ID_tinh_tt, ID_huyen_tt, Xa_phuong_tt, Dia_chi_tt, Dienthoai_canhan, Email, Ho_ten_cha, Ho_ten_me,
    ID_he, ID_chuyen_nganh, Nganh_tuyen_sinh, ID_doi_tuong_TS, ID_khu_vuc_TS, Doi_tuong_TS, Tong_diem, Nguoi_gioi_thieu,
    UserName_tiep_nhan, UserID_tiep_nhan, Ngay_dang_ky, Nam_nhap_hoc, Trung_tuyen, So_qd, Da_nhap_truong, Dang_ky_hoc, Ngay_nhap_hoc, Lop) VALUES
(1,  'CDCNT26.001', '26CD001', 'TS001', N'Nguyễn Minh Anh',   '2008-03-12', 0, 27, N'Không', '079208001234', '2024-05-10', N'TP. Hồ Chí Minh', 10, 1, N'Quận 1, TP. Hồ Chí Minh', 10, 1, '1', N'12 Lê Lợi, Phường Bến Nghé, Quận 1, TP. Hồ Chí Minh', '0901000001', 'minhanh@gmail.com', N'Nguyễn Văn Tâm', N'Lê Thị Hoa', 29, 1, 1, 0, 3, 6, 21.5, N'Nguyễn Văn Hùng', N'Quản trị hệ thống', 1, '2026-07-01', 2026, 1, '1', 1, 1, '2026-09-05', 'CD26CNTT1'),
(2,  'CDCNT26.002', '26CD002', 'TS002', N'Trần Thị Bích Ngọc', '2008-07-25', 1, 27, N'Phật giáo', '079308002345', '2024-06-01', N'TP. Hồ Chí Minh', 10, 2, N'Quận Bình Thạnh, TP. Hồ Chí Minh', 10, 2, '3', N'45 Xô Viết Nghệ Tĩnh, Phường 25, Quận Bình Thạnh, TP. Hồ Chí Minh', '0901000002', 'bichngoc@gmail.com', N'Trần Văn Sơn', N'Phạm Thị Nga', 29, 1, 1, 0, 3, 6, 22.0, N'Trần Thị Lan', N'Quản trị hệ thống', 1, '2026-07-02', 2026, 1, '2', 1, 1, '2026-09-05', 'CD26CNTT1'),
(3,  'CDCNT26.003', '26CD003', 'TS003', N'Lê Hoàng Phúc',     '2008-11-02', 0, 79, N'Không', '079208003456', '2024-07-15', N'TP. Hồ Chí Minh', 10, 3, N'Thành phố Thủ Đức, TP. Hồ Chí Minh', 10, 3, '4', N'8 Đường số 6, Phường Linh Trung, Thành phố Thủ Đức, TP. Hồ Chí Minh', '0901000003', 'hoangphuc@gmail.com', N'Lê Văn Phát', N'Võ Thị Thu', 29, 1, 1, 6, 3, 6, 19.75, N'Nguyễn Văn Hùng', N'Quản trị hệ thống', 1, '2026-07-03', 2026, 1, '3', 1, 1, '2026-09-05', 'CD26CNTT1'),
(4,  'TCKTO26.001', '26TC001', 'TS004', N'Phạm Thu Trang',    '2010-01-18', 1, 27, N'Công giáo', '080310004567', '2025-02-20', N'Long An', 12, 4, N'Huyện Bến Lức, Long An', 12, 4, '5', N'Khu phố 3, Thị trấn Bến Lức, Huyện Bến Lức, Long An', '0901000004', 'thutrang@gmail.com', N'Phạm Văn Lâm', N'Đỗ Thị Yến', 30, 2, 2, 0, 5, 3, 18.0, N'Trần Thị Lan', N'Quản trị hệ thống', 1, '2026-07-05', 2026, 1, '4', 1, 1, '2026-09-06', 'TC26KT1'),
(5,  'TCKTO26.002', '26TC002', 'TS005', N'Sơn Thị Sa Rây',    '2010-05-30', 1, 29, N'Phật giáo', '094310005678', '2025-03-11', N'TP. Hồ Chí Minh', 10, 1, N'Quận 1, TP. Hồ Chí Minh', 10, 1, '2', N'20 Đinh Tiên Hoàng, Phường Đa Kao, Quận 1, TP. Hồ Chí Minh', '0901000005', 'saray@gmail.com', N'Sơn Văn Thạch', N'Thạch Thị Sen', 30, 2, 2, 2, 1, 3, 17.5, N'Lê Quốc Bảo', N'Quản trị hệ thống', 1, '2026-07-06', 2026, 1, '5', 1, 1, '2026-09-06', 'TC26KT1'),
(6,  'CNDCN25.001', '25CN001', 'TS006', N'Võ Thanh Tùng',     '2007-09-09', 0, 27, N'Không', '075207006789', '2023-10-01', N'Đồng Nai', 14, 6, N'Thành phố Biên Hòa, Đồng Nai', 14, 6, '7', N'15 Phạm Văn Thuận, Phường Tân Phong, Thành phố Biên Hòa, Đồng Nai', '0901000006', 'thanhtung@gmail.com', N'Võ Văn Minh', N'Hồ Thị Lý', 10, 4, 4, 0, 4, 6, 20.25, N'Lê Quốc Bảo', N'Quản trị hệ thống', 1, '2025-07-10', 2025, 1, '1', 1, 1, '2025-09-04', 'CN25DCN1'),
(7,  'CNDCN25.002', '25CN002', 'TS007', N'Đặng Quốc Huy',     '2007-12-21', 0, 48, N'Hồi giáo', '079207007890', '2023-12-05', N'TP. Hồ Chí Minh', 10, 3, N'Thành phố Thủ Đức, TP. Hồ Chí Minh', 10, 3, '4', N'102 Xa lộ Hà Nội, Phường Linh Trung, Thành phố Thủ Đức, TP. Hồ Chí Minh', '0901000007', 'quochuy@gmail.com', N'Đặng Văn Hải', N'Mã Thị Nhung', 10, 4, 4, 7, 3, 6, 18.5, N'Nguyễn Văn Hùng', N'Quản trị hệ thống', 1, '2025-07-11', 2025, 1, '2', 1, 1, '2025-09-04', 'CN25DCN1'),
(8,  'TPDUO25.001', '25TP001', 'TS008', N'Huỳnh Ngọc Hân',    '2009-04-14', 1, 27, N'Không', '079309008901', '2024-04-20', N'TP. Hồ Chí Minh', 10, 2, N'Quận Bình Thạnh, TP. Hồ Chí Minh', 10, 2, '3', N'77 Điện Biên Phủ, Phường 25, Quận Bình Thạnh, TP. Hồ Chí Minh', '0901000008', 'ngochan@gmail.com', N'Huỳnh Văn Đức', N'Trương Thị Kim', 9, 3, 3, 0, 3, 3, 16.0, N'Phạm Thị Hồng', N'Quản trị hệ thống', 1, '2025-07-12', 2025, 1, '3', 1, 1, '2025-09-05', 'TC25DUOC1'),
(9,  'CDCNT22.001', '22CD001', 'TS009', N'Bùi Gia Bảo',       '2004-06-06', 0, 27, N'Không', '079204009012', '2021-06-01', N'Hà Nội', 1, 5, N'Quận Ba Đình, Hà Nội', 10, 1, '1', N'5 Nguyễn Huệ, Phường Bến Nghé, Quận 1, TP. Hồ Chí Minh', '0901000009', 'giabao@gmail.com', N'Bùi Văn Khoa', N'Nguyễn Thị Lệ', 29, 1, 1, 0, 3, 6, 23.0, N'Nguyễn Văn Hùng', N'Quản trị hệ thống', 1, '2022-07-01', 2022, 1, '1', 1, 1, '2022-09-05', 'CD22CNTT1'),
(10, 'CDCNT22.002', '22CD002', 'TS010', N'Lý Mỹ Linh',        '2004-10-10', 1, 79, N'Phật giáo', '079304010123', '2021-10-12', N'TP. Hồ Chí Minh', 10, 1, N'Quận 1, TP. Hồ Chí Minh', 10, 1, '2', N'31 Mạc Đĩnh Chi, Phường Đa Kao, Quận 1, TP. Hồ Chí Minh', '0901000010', 'mylinh@gmail.com', N'Lý Văn Phước', N'Châu Thị Mai', 29, 1, 1, 0, 3, 6, 20.0, N'Trần Thị Lan', N'Quản trị hệ thống', 1, '2022-07-02', 2022, 1, '2', 1, 1, '2022-09-05', 'CD22CNTT1'),
-- applicants of the current intake, not yet admitted nor in a class
(11, 'CDCNT26.004', NULL, 'TS011', N'Đỗ Khánh Vy',       '2008-08-08', 1, 27, N'Không', '079308011234', '2024-08-20', N'TP. Hồ Chí Minh', 10, 3, N'Thành phố Thủ Đức, TP. Hồ Chí Minh', 10, 3, '4', N'9 Đường số 3, Phường Linh Trung, Thành phố Thủ Đức, TP. Hồ Chí Minh', '0901000011', 'khanhvy@gmail.com', N'Đỗ Văn Nam', N'Lâm Thị Tuyết', 29, 1, 1, 0, 3, 6, 18.25, N'Nguyễn Văn Hùng', N'Quản trị hệ thống', 1, '2026-08-15', 2026, 0, NULL, 0, 0, NULL, NULL),
(12, 'TCKTO26.003', NULL, 'TS012', N'Mai Văn Toàn',      '2010-02-02', 0, 27, N'Không', '080210012345', '2025-03-01', N'Long An', 12, 4, N'Huyện Bến Lức, Long An', 12, 4, '5', N'Ấp 2, Thị trấn Bến Lức, Huyện Bến Lức, Long An', '0901000012', 'vantoan@gmail.com', N'Mai Văn Hòa', N'Tô Thị Hằng', 30, 2, 2, 0, 5, 3, 15.5, N'Trần Thị Lan', N'Quản trị hệ thống', 1, '2026-08-16', 2026, 0, NULL, 0, 0, NULL, NULL);

INSERT INTO STU_MAHOSO (Ma_ho_so, Nam, ID_he, ID_chuyen_nganh)
SELECT Ma_ho_so, Nam_nhap_hoc, ID_he, Nganh_tuyen_sinh FROM STU_HoSoSinhVien;

INSERT INTO STU_DanhSach (ID_sv, ID_lop, Active, Da_tot_nghiep, Mat_khau, Ngoai_ngan_sach, Trang_thai) VALUES
(1, 1, 1, 0, '', 0, 0), (2, 1, 1, 0, '', 0, 0), (3, 1, 1, 0, '', 1, 0),
(4, 2, 1, 0, '', 0, 0), (5, 2, 1, 0, '', 0, 0),
(6, 3, 1, 0, '', 0, 0), (7, 3, 1, 0, '', 0, 0),
(8, 4, 1, 0, '', 0, 0),
(9, 5, 1, 1, '', 0, 0), (10, 5, 1, 1, '', 0, 0);

-- Documents to hand in, per level and intake year, and what the students handed in
INSERT INTO STU_LoaiGiayTo (ID_giay_to, Ma_giay_to, Ten_giay_to, ID_he, Nam_nhap_hoc, So_luong) VALUES
(1, 'HB',   N'Học bạ', 29, 2026, 1),
(2, 'BTN',  N'Bằng tốt nghiệp THPT', 29, 2026, 1),
(3, 'GKS',  N'Giấy khai sinh', 29, 2026, 1),
(4, 'HB',   N'Học bạ', 30, 2026, 1),
(5, 'BTN',  N'Bằng tốt nghiệp THCS', 30, 2026, 1),
(6, 'GKS',  N'Giấy khai sinh', 30, 2026, 1),
(7, 'HB',   N'Học bạ', 10, 2025, 1),
(8, 'BTN',  N'Bằng tốt nghiệp THPT', 10, 2025, 1);

INSERT INTO STU_HoSoNop (ID_sv, ID_giay_to, Ban_chinh, Ban_sao, Ghi_chu_nop, Da_tra, Ngay_tra, Ghi_chu_tra) VALUES
(1, 1, 1, 0, '', 0, NULL, NULL), (1, 2, 0, 1, '', 0, NULL, NULL), (1, 3, 0, 1, '', 0, NULL, NULL),
(2, 1, 1, 0, '', 0, NULL, NULL), (2, 3, 0, 1, '', 0, NULL, NULL),
(4, 4, 1, 0, '', 0, NULL, NULL), (4, 5, 0, 1, '', 0, NULL, NULL),
(6, 7, 1, 0, '', 1, '2025-12-01', N'Trả bản chính học bạ');

-- Admissions -------------------------------------------------------------------------------------
INSERT INTO STU_ChiTieu_TS (ID_ct, Ho_ten_gv, So_ct_gv, Nam_ct) VALUES
(1, N'Nguyễn Văn Hùng', 20, 2026), (2, N'Trần Thị Lan', 15, 2026);

INSERT INTO STU_HocPhiNhapHoc_KhuVuc (ID_he, ID_kv, Nam_tuyen_sinh, So_tien) VALUES
(29, 1, 2026, 4500000), (29, 3, 2026, 5000000), (29, 4, 2026, 5000000), (29, 5, 2026, 4800000),
(30, 1, 2026, 3500000), (30, 3, 2026, 4000000), (30, 4, 2026, 4000000), (30, 5, 2026, 3800000);

INSERT INTO STU_HocPhiNhapHoc_DoiTuong (ID_he, ID_dt, Nam_tuyen_sinh, Phan_tram_mien_giam) VALUES
(29, 2, 2026, 50), (30, 2, 2026, 100);
INSERT INTO STU_HocPhiNhapHoc_ChuyenNganh (ID_he, ID_chuyen_nganh, Nam_tuyen_sinh, Phan_tram_mien_giam) VALUES
(30, 2, 2026, 10);
INSERT INTO STU_HocPhiNhapHoc_TrinhDoTN (ID_he, ID_trinh_do, Nam_tuyen_sinh, Phan_tram_mien_giam) VALUES
(30, 3, 2026, 100);

INSERT INTO STU_KhoanNop_NhapHoc (ID_khoan_nop, Ten_khoan_nop, Nganh_tuyen_sinh, ID_he) VALUES
(1, N'Học phí học kỳ 1', N'Công nghệ thông tin', 29),
(2, N'Bảo hiểm y tế', N'Công nghệ thông tin', 29),
(3, N'Học phí học kỳ 1', N'Kế toán', 30);

-- Enrolment fees --------------------------------------------------------------------------------
INSERT INTO STU_LoaiThuChi (ID_thu_chi, Ten_thu_chi, So_tien, Khoan_thu_khac_nhap_hoc) VALUES
(1, N'Học phí học kỳ 1', 5000000, 0), (2, N'Bảo hiểm y tế', 680000, 1), (3, N'Đồng phục', 350000, 1);

INSERT INTO STU_BienLaiThu (ID_bien_lai, ID_sv, Hoc_ky, Nam_hoc, Dot_thu, Lan_thu, Ngay_thu, Noi_dung, So_tien, Nguoi_thu, Ngoai_te, Thu_chi) VALUES
(1, 1, 1, '2026-2027', 1, 1, '2026-09-05', N'Thu tiền nhập học', 6030000, 'admin', 'VNĐ', 1);
INSERT INTO STU_BienLaiThuChiTiet (ID_bien_lai, ID_thu_chi, So_tien) VALUES (1, 1, 5000000), (1, 2, 680000), (1, 3, 350000);

-- Class officers --------------------------------------------------------------------------------
INSERT INTO STU_ChucDanh (ID_chuc_danh, Chuc_danh) VALUES
(1, N'Lớp trưởng'), (2, N'Lớp phó học tập'), (3, N'Bí thư chi đoàn');
INSERT INTO STU_CanBoLop (ID_sv, Nam_bat_dau, ID_chuc_danh, ID_chuc_danh_kiem) VALUES
(1, 2026, 1, NULL), (2, 2026, 3, 2), (6, 2025, 1, NULL);

-- Rewards, discipline, leaving school -----------------------------------------------------------
INSERT INTO STU_CapKhenThuongKyLuat (ID_cap, Ten_cap) VALUES (1, N'Cấp trường'), (2, N'Cấp khoa'), (3, N'Cấp thành phố');
INSERT INTO STU_LoaiKhenThuong (ID_loai_khen_thuong, Hinh_thuc) VALUES (1, N'Giấy khen'), (2, N'Bằng khen');
INSERT INTO STU_HanhVi (ID_hanh_vi, Hanh_vi) VALUES (1, N'Nghỉ học không phép'), (2, N'Vi phạm quy chế thi'), (3, N'Gây mất trật tự');
INSERT INTO STU_XuLy (ID_xu_ly, Xu_ly) VALUES (1, N'Khiển trách'), (2, N'Cảnh cáo'), (3, N'Đình chỉ học tập');

INSERT INTO STU_KhenThuong (ID_khen_thuong, So_QD, Ngay_QD, ID_cap, ID_loai_khen_thuong, Noi_dung, Hoc_ky, Nam_hoc) VALUES
(1, '125/QĐ-CĐDR', '2026-01-15', 1, 1, N'Đạt thành tích xuất sắc trong học tập học kỳ 1', 1, '2025-2026');
INSERT INTO STU_KhenThuongSinhVien (ID_khen_thuong, ID_sv) VALUES (1, 6), (1, 8);

INSERT INTO STU_KyLuat (ID_ky_luat, So_QD, Ngay_QD, ID_hanh_vi, ID_xu_ly, Noi_dung, Hoc_ky, Nam_hoc) VALUES
(1, '130/QĐ-CĐDR', '2026-03-10', 1, 1, N'Nghỉ học không phép quá số tiết quy định', 2, '2025-2026');
INSERT INTO STU_KyLuatSinhVien (ID_ky_luat, ID_sv, Xoa_ky_luat, Ngay_xoa, Lydo_xoa) VALUES (1, 7, 0, NULL, NULL);

INSERT INTO MARK_QuyetDinhThoiHoc (ID_qd, ID_sv, So_qd, Ngay_qd, Hoc_ky, Nam_hoc, Loai_qd, Ly_do) VALUES
(1, 7, '210/QĐ-CĐDR', '2026-06-20', 2, '2025-2026', 1, N'Bảo lưu kết quả học tập vì lý do sức khỏe');

-- Dormitory, lodging, social activities, certificates -----------------------------------------
INSERT INTO PLAN_CoSo (ID_co_so, Ten_co_so) VALUES (1, N'Cơ sở 1 - Quận 1'), (2, N'Cơ sở 2 - Thủ Đức');
INSERT INTO STU_ToaNhaKyTucXa (ID_nha_KTX, Ten_nha, ID_co_so) VALUES (1, N'Nhà A', 2), (2, N'Nhà B', 2);
INSERT INTO PLAN_TANG (ID_TANG, Ten_tang) VALUES (1, N'Tầng 1'), (2, N'Tầng 2'), (3, N'Tầng 3');
INSERT INTO STU_PhongKyTucXa (ID_phong_KTX, So_phong_KTX, ID_nha_KTX, ID_tang_KTX, Suc_chua, Thiet_bi) VALUES
(1, 'A101', 1, 1, 8, N'Giường tầng, quạt trần'), (2, 'A102', 1, 1, 8, N'Giường tầng, quạt trần'),
(3, 'A201', 1, 2, 6, N'Giường tầng, máy lạnh'), (4, 'B101', 2, 1, 8, N'Giường tầng, quạt trần');

INSERT INTO STU_NoiNgoaiTru (ID_sv, Tu_ngay, Den_ngay, Trang_thai, ID_phong_ktx, Dia_chi, Ten_chu_ho, Dien_thoai, ID_phuong, Ghi_chu) VALUES
(3, '2026-09-06', NULL, 1, 1, NULL, NULL, NULL, NULL, ''),
(6, '2025-09-05', NULL, 0, NULL, N'25 Đường số 9', N'Trần Văn Út', '0908111222', 1, '');

INSERT INTO STU_HoatDongXaHoi (ID_hd_xh, ID_sv, Ngay_thang, Ket_qua, Diem_thuong, Noi_dung, Hoc_ky, Nam_hoc) VALUES
(1, 1, '2026-10-20', N'Tốt', 5, N'Tình nguyện mùa hè xanh', 1, '2026-2027'),
(2, 6, '2026-03-26', N'Khá', 3, N'Hiến máu nhân đạo', 2, '2025-2026');

INSERT INTO Stu_GiayToXacNhanSV (ID_giay_to, Ten_giay_to) VALUES
(1, N'Giấy xác nhận sinh viên'), (2, N'Giấy xác nhận vay vốn'), (3, N'Thẻ sinh viên');
INSERT INTO STU_NhatKyIn (ID_nhat_ky, UserName, ID_giay_to, ID_sv, Ma_so, Ngay_in, Trang_thai, Ngay_xoa, Ghi_chu) VALUES
(1, 'admin', 1, 6, 'XN-0001', '2026-10-01 09:30:00', 1, NULL, NULL);

-- Conduct scores and scholarships -------------------------------------------------------------
INSERT INTO MARK_DiemRenLuyen (ID_sv, Nam_hoc, Hoc_ky, Diem) VALUES
(6, '2025-2026', 1, 85), (6, '2025-2026', 2, 88), (7, '2025-2026', 1, 72), (7, '2025-2026', 2, 65),
(8, '2025-2026', 1, 91), (8, '2025-2026', 2, 93);

INSERT INTO ACC_LoaiQuy (ID_quy, Loai_quy) VALUES (1, N'Quỹ học bổng khuyến khích học tập'), (2, N'Quỹ hỗ trợ sinh viên');

INSERT INTO STU_QuyHocBong (ID_hb, ID_nganh, Tu_khoa, Hoc_ky, Nam_hoc, Sotien_ngansach, So_tien_xuat_sac, So_tien_gioi, So_tien_kha, ID_lops, ID_quy) VALUES
(1, 4, 2025, 2, '2025-2026', 30000000, 1200000, 1000000, 800000, '3,4', 1);
INSERT INTO STU_QuyHocBongPhanBo (ID_hb, ID_lop) VALUES (1, 3), (1, 4);

INSERT INTO STU_Hoc_bong (ID_sv, Hoc_ky, Nam_hoc, ID_kkht, So_tien, Ghi_chu, Phan_tram_huong, TBCHT, TBC_RL, Xep_loai, Xep_loai_RL) VALUES
(6, 2, '2025-2026', 5, 4500000, '', 100, 8.4, 88, N'Giỏi', N'Tốt'),
(8, 2, '2025-2026', 6, 5500000, '', 100, 9.1, 93, N'Xuất sắc', N'Xuất sắc');
