Partial Class frmGoiNhapHoc_New
    Inherits DevExpress.XtraEditors.XtraForm

End Class
