Namespace Global.ESS.Entity.Entity
    ''' <summary>Allowance group of the student (STU_HoSoSinhVien.ID_doi_tuong_TC), set by frmESS_DoiTuongTroCap.</summary>
    Partial Public Class HoSo
        Public Property ID_doi_tuong_TC As Integer
    End Class
End Namespace
