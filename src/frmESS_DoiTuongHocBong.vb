''' <summary>
''' Managing the students who receive an allowance or scholarship by group (STU_DoiTuongHocBong,
''' menu 522): the same work as the allowance-group screen, whose layout and handlers it uses.
''' </summary>
Public Class frmESS_DoiTuongHocBong
    Inherits frmESS_DoiTuongTroCap
End Class

''' <summary>
''' The benefit of each scholarship group (menu 523): its coefficient and whether it is a full
''' scholarship, kept in the group catalogue (STU_DoiTuongHocBong).
''' </summary>
Public Class frmESS_PhanLoaiHocBongTheoDoiTuong
    Inherits ESS.Catalogue.frmESS_DMDoiTuongHocBong
End Class
