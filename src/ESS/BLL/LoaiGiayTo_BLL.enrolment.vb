Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Members of the documents-received screen (frmESS_NhapGiayToNhan).</summary>
    Partial Public Class LoaiGiayTo_BLL
        ''' <summary>Every document type: ID_giay_to, Ma_giay_to, Ten_giay_to, ID_he, Nam_nhap_hoc.</summary>
        Public Function Loai_GiayTo() As DataTable
            Return UDB.SelectTable("SELECT ID_giay_to, Ma_giay_to, Ten_giay_to, ID_he, Nam_nhap_hoc FROM STU_LoaiGiayTo ORDER BY ID_giay_to")
        End Function

        ''' <summary>Every document type with an unticked Chon column.</summary>
        Public Function DanhSach_GiayTo() As DataTable
            Return FlagsAsBoolean(UDB.SelectTable("SELECT ID_giay_to, Ten_giay_to, 0 AS Chon FROM STU_LoaiGiayTo ORDER BY ID_giay_to"), "Chon")
        End Function

        ''' <summary>
        ''' The document types of the student's intake year and level (or of any) that the student
        ''' has not handed in yet, with an unticked Chon column.
        ''' </summary>
        Public Function Load_LoaiGiayTo_ConThieu(ByVal ID_sv As Integer) As DataTable
            Return FlagsAsBoolean(UDB.SelectTableP("SELECT g.ID_giay_to, g.Ten_giay_to, 0 AS Chon" &
                " FROM STU_LoaiGiayTo g INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = @p0" &
                " WHERE (g.Nam_nhap_hoc IS NULL OR g.Nam_nhap_hoc = hs.Nam_nhap_hoc) AND (g.ID_he IS NULL OR g.ID_he = hs.ID_he)" &
                " AND NOT EXISTS (SELECT 1 FROM STU_HoSoNop n WHERE n.ID_sv = hs.ID_sv AND n.ID_giay_to = g.ID_giay_to)" &
                " ORDER BY g.ID_giay_to", ID_sv), "Chon")
        End Function
    End Class
End Namespace
