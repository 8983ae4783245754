' The catalogue screens: each names its table and fields for frmESS_DMBase.

''' <summary>Wards; opened from the admission form to add a missing ward.</summary>
Public Class frmESS_DMXaPhuong
    Inherits ESS.Catalogue.frmESS_DM_Xa_phuong_tt
End Class

''' <summary>Documents to hand in; same screen as ESS.Catalogue.frmESS_DMLoaiGiayTo.</summary>
Public Class frmESS_DM_GiayToNop
    Inherits ESS.Catalogue.frmESS_DMLoaiGiayTo
End Class

''' <summary>Documents listed on the admission notice.</summary>
Public Class frmESS_DM_GiayToGiayBao
    Inherits ESS.Catalogue.frmESS_DMBase
    Public Sub New()
        SetTable("DANH MỤC GIẤY TỜ GỬI GIẤY BÁO NHẬP HỌC", "STU_GiayToGiayBao", "ID_giay_to", "ID_he, Sap_xep, ID_giay_to")
        AddField("Ten_giay_to", "Tên giấy tờ", Kieu.Text, True)
        AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, ESS.Catalogue.Nguon.He)
        AddField("Sap_xep", "Thứ tự", Kieu.Number)
    End Sub
End Class

''' <summary>Fees printed on the admission notice, per trade name and training level.</summary>
Public Class frmESS_DM_KhoanNopGiayBao
    Inherits ESS.Catalogue.frmESS_DMBase
    Public Sub New()
        SetTable("DANH MỤC KHOẢN NỘP, DỊCH VỤ", "STU_KhoanNop_NhapHoc", "ID_khoan_nop", "ID_he, Nganh_tuyen_sinh, ID_khoan_nop")
        AddField("Ten_khoan_nop", "Khoản nộp", Kieu.Text, True)
        AddField("Nganh_tuyen_sinh", "Ngành tuyển sinh", Kieu.Lookup, True, "SELECT Chuyen_nganh, Chuyen_nganh AS Ten FROM STU_ChuyenNganh ORDER BY Chuyen_nganh")
        AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, ESS.Catalogue.Nguon.He)
    End Sub
End Class

''' <summary>Fee types taken at enrolment.</summary>
Public Class frmESS_LoaiThuChi
    Inherits ESS.Catalogue.frmESS_DMBase
    Public Sub New()
        SetTable("DANH MỤC LOẠI THU CHI", "STU_LoaiThuChi", "ID_thu_chi", "ID_thu_chi")
        AddField("Ten_thu_chi", "Tên khoản thu", Kieu.Text, True)
        AddField("So_tien", "Số tiền", Kieu.Number)
        AddField("Khoan_thu_khac_nhap_hoc", "Khoản thu khác nhập học", Kieu.Check)
    End Sub
End Class

Namespace Global.ESS.Catalogue
    ''' <summary>Lists for the lookup fields: value, text.</summary>
    Friend Module Nguon
        Public Const He As String = "SELECT ID_he, Ten_he FROM STU_He ORDER BY Sap_xep, ID_he"
        Public Const Khoa As String = "SELECT ID_khoa, Ten_khoa FROM STU_Khoa ORDER BY Ten_khoa"
        Public Const ChuyenNganh As String = "SELECT ID_chuyen_nganh, Chuyen_nganh FROM STU_ChuyenNganh ORDER BY Chuyen_nganh"
        Public Const Tinh As String = "SELECT ID_tinh, Ten_tinh FROM STU_Tinh ORDER BY Ten_tinh"
        Public Const Huyen As String = "SELECT ID_huyen, Ten_huyen FROM STU_HUYEN ORDER BY Ten_huyen"
        Public Const KhuVuc As String = "SELECT ID_kv, Ten_kv FROM STU_KhuVuc ORDER BY ID_kv"
        Public Const DoiTuong As String = "SELECT ID_dt, Ten_dt FROM STU_DoiTuong ORDER BY ID_dt"
        Public Const NhomDoiTuong As String = "SELECT ID_nhom_dt, Ten_nhom_dt FROM STU_NhomDoiTuong ORDER BY ID_nhom_dt"
        Public Const TrinhDo As String = "SELECT ID_trinh_do, Ten_trinh_do FROM STU_TrinhDoDaoTao ORDER BY ID_trinh_do"
        Public Const CoSo As String = "SELECT ID_co_so, Ten_co_so FROM PLAN_CoSo ORDER BY ID_co_so"
    End Module

    Public Class frmESS_DMHeDaoTao
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC HỆ ĐÀO TẠO", "STU_He", "ID_he", "Sap_xep, ID_he")
            AddField("Ten_he", "Tên hệ", Kieu.Text, True)
            AddField("Ma_hs", "Mã hồ sơ", Kieu.Text)
            AddField("Sap_xep", "Thứ tự", Kieu.Number)
        End Sub
    End Class

    Public Class frmESS_DMNganhDaoTao
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC NGÀNH ĐÀO TẠO", "STU_Nganh", "ID_nganh", "Ma_nganh")
            AddField("Ma_nganh", "Mã ngành", Kieu.Text, True)
            AddField("Ten_nganh", "Tên ngành", Kieu.Text, True)
            AddField("Ten_nganh_En", "Tên tiếng Anh", Kieu.Text)
        End Sub
    End Class

    ''' <summary>Trades: the screen frm_DMChuyenNganh_new.</summary>
    Public Class frmESS_DMChuyenNganh
        Inherits Global.DrariRex.frm_DMChuyenNganh_new
    End Class

    ''' <summary>Dorm rooms: the screen frmESS_PhongHocList.</summary>
    Public Class frmESS_DMPhongKTX
        Inherits Global.DrariRex.frmESS_PhongHocList
    End Class

    Public Class frmESS_DMKhoa
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC KHOA", "STU_Khoa", "ID_khoa", "ID_khoa")
            AddField("Ten_khoa", "Tên khoa", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMKhoa_ChuyenNganh
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("KHOA - CHUYÊN NGÀNH", "STU_Khoa_ChuyenNganh", "ID_khoa, ID_chuyen_nganh, ID_he", "ID_khoa, ID_he, ID_chuyen_nganh")
            AddField("ID_khoa", "Khoa", Kieu.Lookup, True, Nguon.Khoa)
            AddField("ID_chuyen_nganh", "Chuyên ngành", Kieu.Lookup, True, Nguon.ChuyenNganh)
            AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, Nguon.He)
        End Sub
    End Class

    Public Class frmESS_DMCapKhenThuongKyLuat
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC CẤP KHEN THƯỞNG KỶ LUẬT", "STU_CapKhenThuongKyLuat", "ID_cap", "ID_cap")
            AddField("Ten_cap", "Tên cấp", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMLoaiKhenThuong
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC LOẠI KHEN THƯỞNG", "STU_LoaiKhenThuong", "ID_loai_khen_thuong", "ID_loai_khen_thuong")
            AddField("Hinh_thuc", "Hình thức", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMXuLy
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC HÌNH THỨC XỬ LÝ", "STU_XuLy", "ID_xu_ly", "ID_xu_ly")
            AddField("Xu_ly", "Hình thức xử lý", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMHanhVi
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC HÀNH VI VI PHẠM", "STU_HanhVi", "ID_hanh_vi", "ID_hanh_vi")
            AddField("Hanh_vi", "Hành vi", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMLoaiRenLuyen
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC LOẠI RÈN LUYỆN", "STU_LoaiRenLuyen", "ID_loai_rl", "ID_loai_rl")
            AddField("Ten_loai_rl", "Loại rèn luyện", Kieu.Text, True)
            AddField("Diem_toi_da", "Điểm tối đa", Kieu.Number)
        End Sub
    End Class

    ''' <summary>Conduct grades and their score bands (read by the conduct reports).</summary>
    Public Class frmESS_DMCapRenLuyen
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC XẾP LOẠI RÈN LUYỆN", "STU_XeploaiRenLuyen", "ID_xep_loai", "Tu_diem DESC")
            AddField("Xep_loai", "Xếp loại", Kieu.Text, True)
            AddField("Tu_diem", "Từ điểm", Kieu.Number, True)
            AddField("Den_diem", "Đến điểm", Kieu.Number, True)
        End Sub
    End Class

    Public Class frmESS_DMChucDanhSV
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC CHỨC DANH SINH VIÊN", "STU_ChucDanh", "ID_chuc_danh", "ID_chuc_danh")
            AddField("Chuc_danh", "Chức danh", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMDanToc
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC DÂN TỘC", "STU_DanToc", "ID_dan_toc", "ID_dan_toc")
            AddField("Dan_toc", "Dân tộc", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMTinh
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC TỈNH, THÀNH PHỐ", "STU_Tinh", "ID_tinh", "Ten_tinh")
            AddField("Ten_tinh", "Tỉnh, thành phố", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMHuyen
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC QUẬN, HUYỆN", "STU_HUYEN", "ID_huyen", "ID_tinh, Ten_huyen")
            AddField("Ten_huyen", "Quận, huyện", Kieu.Text, True)
            AddField("ID_tinh", "Tỉnh, thành phố", Kieu.Lookup, True, Nguon.Tinh)
        End Sub
    End Class

    Public Class frmESS_DM_Xa_phuong_tt
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC XÃ, PHƯỜNG, THỊ TRẤN", "STU_XAPHUONG", "ID_xa", "ID_huyen, Xa_phuong")
            AddField("Xa_phuong", "Xã, phường", Kieu.Text, True)
            AddField("ID_huyen", "Quận, huyện", Kieu.Lookup, True, Nguon.Huyen)
        End Sub
    End Class

    Public Class frmESS_DMKhuVuc
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC KHU VỰC", "STU_KhuVuc", "ID_kv", "ID_kv")
            AddField("Ma_kv", "Mã khu vực", Kieu.Text)
            AddField("Ten_kv", "Tên khu vực", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMDoiTuong
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC ĐỐI TƯỢNG", "STU_DoiTuong", "ID_dt", "ID_dt")
            AddField("Ten_dt", "Tên đối tượng", Kieu.Text, True)
            AddField("ID_nhom_dt", "Nhóm đối tượng", Kieu.Lookup, False, Nguon.NhomDoiTuong)
        End Sub
    End Class

    Public Class frmESS_DMNhomDoiTuong
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC NHÓM ĐỐI TƯỢNG", "STU_NhomDoiTuong", "ID_nhom_dt", "ID_nhom_dt")
            AddField("Ten_nhom_dt", "Tên nhóm", Kieu.Text, True)
        End Sub
    End Class

    Public Class frmESS_DMDoiTuongHocBong
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC ĐỐI TƯỢNG HƯỞNG HỌC BỔNG", "STU_DoiTuongHocBong", "ID_dt_hb", "ID_dt_hb")
            AddField("Ten_dt_hb", "Tên đối tượng", Kieu.Text, True)
            AddField("He_so_hbtp", "Hệ số", Kieu.Number)
            AddField("hbtp", "Học bổng toàn phần", Kieu.Check)
        End Sub
    End Class

    Public Class frmESS_DMLoaiGiayTo
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC GIẤY TỜ NỘP", "STU_LoaiGiayTo", "ID_giay_to", "Nam_nhap_hoc DESC, ID_he, ID_giay_to")
            AddField("Ma_giay_to", "Mã giấy tờ", Kieu.Text)
            AddField("Ten_giay_to", "Tên giấy tờ", Kieu.Text, True)
            AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, Nguon.He)
            AddField("Nam_nhap_hoc", "Năm nhập học", Kieu.Number, True)
            AddField("So_luong", "Số lượng", Kieu.Number)
        End Sub
    End Class

    Public Class frmESS_DM_HocPhiNhapHoc_KhuVuc
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("HỌC PHÍ NHẬP HỌC THEO KHU VỰC", "STU_HocPhiNhapHoc_KhuVuc", "ID_he, ID_kv, Nam_tuyen_sinh", "Nam_tuyen_sinh DESC, ID_he, ID_kv")
            AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, Nguon.He)
            AddField("ID_kv", "Khu vực", Kieu.Lookup, True, Nguon.KhuVuc)
            AddField("Nam_tuyen_sinh", "Năm tuyển sinh", Kieu.Number, True)
            AddField("So_tien", "Số tiền", Kieu.Number, True)
        End Sub
    End Class

    Public Class frmESS_DM_HocPhiNhapHoc_DoiTuong
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("MIỄN GIẢM HỌC PHÍ THEO ĐỐI TƯỢNG", "STU_HocPhiNhapHoc_DoiTuong", "ID_he, ID_dt, Nam_tuyen_sinh", "Nam_tuyen_sinh DESC, ID_he, ID_dt")
            AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, Nguon.He)
            AddField("ID_dt", "Đối tượng", Kieu.Lookup, True, Nguon.DoiTuong)
            AddField("Nam_tuyen_sinh", "Năm tuyển sinh", Kieu.Number, True)
            AddField("Phan_tram_mien_giam", "% miễn giảm", Kieu.Number, True)
        End Sub
    End Class

    Public Class frmESS_DM_HocPhiNhapHoc_ChuyenNganh
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("MIỄN GIẢM HỌC PHÍ THEO CHUYÊN NGÀNH", "STU_HocPhiNhapHoc_ChuyenNganh", "ID_he, ID_chuyen_nganh, Nam_tuyen_sinh", "Nam_tuyen_sinh DESC, ID_he, ID_chuyen_nganh")
            AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, Nguon.He)
            AddField("ID_chuyen_nganh", "Chuyên ngành", Kieu.Lookup, True, Nguon.ChuyenNganh)
            AddField("Nam_tuyen_sinh", "Năm tuyển sinh", Kieu.Number, True)
            AddField("Phan_tram_mien_giam", "% miễn giảm", Kieu.Number, True)
        End Sub
    End Class

    Public Class frmESS_DM_HocPhiNhapHoc_TrinhDoTN
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("MIỄN GIẢM HỌC PHÍ THEO TRÌNH ĐỘ TỐT NGHIỆP", "STU_HocPhiNhapHoc_TrinhDoTN", "ID_he, ID_trinh_do, Nam_tuyen_sinh", "Nam_tuyen_sinh DESC, ID_he, ID_trinh_do")
            AddField("ID_he", "Hệ đào tạo", Kieu.Lookup, True, Nguon.He)
            AddField("ID_trinh_do", "Trình độ tốt nghiệp", Kieu.Lookup, True, Nguon.TrinhDo)
            AddField("Nam_tuyen_sinh", "Năm tuyển sinh", Kieu.Number, True)
            AddField("Phan_tram_mien_giam", "% miễn giảm", Kieu.Number, True)
        End Sub
    End Class

    Public Class frmESS_DMNganHang
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC NGÂN HÀNG", "STU_NganHang", "ID_ngan_hang", "ID_ngan_hang")
            AddField("Ten_ngan_hang", "Tên ngân hàng", Kieu.Text, True)
            AddField("Dia_chi", "Địa chỉ", Kieu.Text)
        End Sub
    End Class

    Public Class frmESS_DMToaNha_KTX
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC TÒA NHÀ KÝ TÚC XÁ", "STU_ToaNhaKyTucXa", "ID_nha_KTX", "ID_co_so, Ten_nha")
            AddField("Ten_nha", "Tên nhà", Kieu.Text, True)
            AddField("ID_co_so", "Cơ sở", Kieu.Lookup, True, Nguon.CoSo)
        End Sub
    End Class

    Public Class frmESS_DMTang
        Inherits frmESS_DMBase
        Public Sub New()
            SetTable("DANH MỤC TẦNG", "PLAN_TANG", "ID_TANG", "ID_TANG")
            AddField("Ten_tang", "Tên tầng", Kieu.Text, True)
        End Sub
    End Class
End Namespace
