' Placeholders for the screens that the shells' dispatch names but that are not joined yet.
' Each stands until its issue brings the real screen in (see README).
Public Class PendingForm
    Inherits Form
    Public Sub New()
        Throw New NotImplementedException("not joined yet")
    End Sub
End Class

Public Class cmbFieldGroup
    Inherits PendingForm
End Class



Public Class frmESS_ChuyenDuLieuList
    Inherits PendingForm
End Class

Public Class frmESS_DM_GiayToGiayBao
    Inherits PendingForm
End Class

Public Class frmESS_DM_GiayToNop
    Inherits PendingForm
End Class

Public Class frmESS_DM_KhoanNopGiayBao
    Inherits PendingForm
End Class

Public Class frmESS_DanhHieuThiDuaCaNhan
    Inherits PendingForm
End Class

Public Class frmESS_DanhHieuThiDuaCaNhanNamHoc
    Inherits PendingForm
End Class

Public Class frmESS_DanhHieuThiDuaTapThe
    Inherits PendingForm
End Class

Public Class frmESS_DanhSachLop
    Inherits PendingForm
End Class

Public Class frmESS_DanhSachSinhVienLopTinChi
    Inherits PendingForm
End Class

Public Class frmESS_DanhSachSinhVienNgoaiNganSach
    Inherits PendingForm
End Class

Public Class frmESS_DiemRenLuyen
    Inherits PendingForm
End Class

Public Class frmESS_DiemRenLuyenLopTinChi
    Inherits PendingForm
End Class

Public Class frmESS_DiemRenLuyenNam
    Inherits PendingForm
End Class

Public Class frmESS_DoiTuongHocBong
    Inherits PendingForm
End Class

Public Class frmESS_HoSoSinhVien
    Inherits PendingForm
End Class

Public Class frmESS_LapDanhSachTroCapHocBong
    Inherits PendingForm
End Class


Public Class frmESS_PhanLoaiHocBongTheoDoiTuong
    Inherits PendingForm
End Class

Public Class frmESS_QuyHocBongList
    Inherits PendingForm
End Class

Public Class frmESS_ThamSoHeThong
    Inherits PendingForm
End Class

Public Class frmESS_ThemSinhVienDangKyTuyenSinh
    Inherits PendingForm
End Class

Public Class frmESS_ThongKeBDSinhVien
    Inherits PendingForm
End Class

Public Class frmESS_ThongKeHTRenLuyen
    Inherits PendingForm
End Class

Public Class frmESS_ThongKeHoSoSinhVien
    Inherits PendingForm
End Class


Public Class frmESS_TimKiemDonGian
    Inherits PendingForm
End Class


Namespace Global.ESS.Catalogue
    Public Class frmESS_DMCapKhenThuongKyLuat
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMCapRenLuyen
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMChucDanhSV
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMChuyenNganh
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMDanToc
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMDoiTuong
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMDoiTuongHocBong
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMHanhVi
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMHeDaoTao
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMHuyen
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMKhoa
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMKhoa_ChuyenNganh
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMKhuVuc
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMLoaiGiayTo
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMLoaiKhenThuong
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMLoaiRenLuyen
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMNganHang
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMNganhDaoTao
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMNhomDoiTuong
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMPhongKTX
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMTang
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMTinh
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMToaNha_KTX
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DMXuLy
        Inherits Global.DrariRex.PendingForm
    End Class
    Public Class frmESS_DM_Xa_phuong_tt
        Inherits Global.DrariRex.PendingForm
    End Class
End Namespace
