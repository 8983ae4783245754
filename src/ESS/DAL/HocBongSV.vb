Imports ESS.Machine

Namespace Global.ESS.DAL
    ''' <summary>Writes a student's scholarship of a term (STU_Hoc_bong).</summary>
    Public Class HocBongSV
        Public Function Insert_HB(ByVal hb As ESS.Entity.HocBongSinhVien) As Integer
            Return UDB.ExecuteP("INSERT INTO STU_Hoc_bong (ID_sv, Hoc_ky, Nam_hoc, ID_kkht, TBCHT, TBC_RL, Xep_loai, Xep_loai_RL, Phan_tram_huong)" &
                " VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, 100)",
                hb.ID_sv, hb.Hoc_ky, hb.Nam_hoc, hb.ID_kkht, hb.TBCHT, hb.TBC_RL, hb.Xep_loai, hb.Xep_loai_RL)
        End Function

        Public Function Update_HB(ByVal hb As ESS.Entity.HocBongSinhVien) As Integer
            Return UDB.ExecuteP("UPDATE STU_Hoc_bong SET ID_kkht = @p3, TBCHT = @p4, TBC_RL = @p5, Xep_loai = @p6, Xep_loai_RL = @p7" &
                " WHERE ID_sv = @p0 AND Hoc_ky = @p1 AND Nam_hoc = @p2",
                hb.ID_sv, hb.Hoc_ky, hb.Nam_hoc, hb.ID_kkht, hb.TBCHT, hb.TBC_RL, hb.Xep_loai, hb.Xep_loai_RL)
        End Function
    End Class
End Namespace
