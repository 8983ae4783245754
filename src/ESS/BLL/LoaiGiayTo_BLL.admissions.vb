Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Document types to hand in (STU_LoaiGiayTo) of one intake year.</summary>
    Partial Public Class LoaiGiayTo_BLL
        Private mNam_nhap_hoc As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal Nam_nhap_hoc As String)
            mNam_nhap_hoc = Nam_nhap_hoc
        End Sub

        ''' <summary>
        ''' The document types of the year (of the student's level, once the student is saved) with
        ''' what the student has handed in (STU_HoSoNop):
        ''' ID_giay_to, Ten_giay_to, So_luong, Chon1 (handed in), Ban_chinh, Ban_sao, Ghi_chu_nop.
        ''' </summary>
        Public Function LoadGiayTo(ByVal ID_sv As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT g.ID_giay_to, g.Ten_giay_to, g.So_luong, n.ID_sv IS NOT NULL AS Chon1," &
                " IFNULL(n.Ban_chinh, 0) <> 0 AS Ban_chinh, IFNULL(n.Ban_sao, 0) <> 0 AS Ban_sao, IFNULL(n.Ghi_chu_nop, '') AS Ghi_chu_nop" &
                " FROM STU_LoaiGiayTo g LEFT JOIN STU_HoSoNop n ON n.ID_giay_to = g.ID_giay_to AND n.ID_sv = @p0" &
                " WHERE g.Nam_nhap_hoc = @p1 AND IFNULL(g.ID_he, 0) = IFNULL((SELECT hs.ID_he FROM STU_HoSoSinhVien hs WHERE hs.ID_sv = @p0), IFNULL(g.ID_he, 0))" &
                " ORDER BY g.ID_giay_to", ID_sv, mNam_nhap_hoc)
            Dim res As DataTable = dt.Clone
            For Each c As String In {"Chon1", "Ban_chinh", "Ban_sao"}
                res.Columns(c).DataType = GetType(Boolean)
            Next
            For Each r As DataRow In dt.Rows
                res.Rows.Add(r("ID_giay_to"), r("Ten_giay_to"), r("So_luong"), CInt(r("Chon1")) <> 0, CInt(r("Ban_chinh")) <> 0, CInt(r("Ban_sao")) <> 0, r("Ghi_chu_nop"))
            Next
            Return res
        End Function
    End Class
End Namespace
