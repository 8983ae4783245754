Namespace Global.ESS.BLL.BLL
    ' frmESS_Lop creates a DanhMuc_BLL with New() only; the members live in the other areas' files.
    Partial Public Class DanhMuc_BLL
    End Class
End Namespace
