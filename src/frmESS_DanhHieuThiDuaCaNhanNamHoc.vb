''' <summary>Emulation titles of students in a school year.</summary>
Public Class frmESS_DanhHieuThiDuaCaNhanNamHoc
    Inherits frmESS_DanhHieuThiDuaCaNhan

    Protected Overrides ReadOnly Property Loai As Integer
        Get
            Return 2
        End Get
    End Property

    Protected Overrides ReadOnly Property Tieu_de As String
        Get
            Return "DANH HIỆU THI ĐUA CÁ NHÂN THEO NĂM HỌC"
        End Get
    End Property
End Class
