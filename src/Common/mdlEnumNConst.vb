Public Module mdlEnumNConst
    ' Kinds of event written to the system log by SaveLog.
    Public Enum LoaiSuKien
        Them = 1
        Sua = 2
        Xoa = 3
    End Enum

    ' Kinds of account (SYS_nguoiDung.Loai_nguoi_dung).
    Public Enum PersonType
        Can_bo = 0
        Sinh_vien = 1
    End Enum
End Module
