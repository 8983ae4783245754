''' <summary>Emulation titles of classes in a school year.</summary>
Public Class frmESS_DanhHieuThiDuaTapThe
    Inherits frmESS_DanhHieuThiDuaCaNhan

    Protected Overrides ReadOnly Property Loai As Integer
        Get
            Return 3
        End Get
    End Property

    Protected Overrides ReadOnly Property Tieu_de As String
        Get
            Return "DANH HIỆU THI ĐUA TẬP THỂ"
        End Get
    End Property
End Class
