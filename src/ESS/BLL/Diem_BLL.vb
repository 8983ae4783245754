Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' Term marks of the students of some classes (MARK_Diem through the view MARK_DiemMonHoc). The
    ''' term's subjects are those of the classes' programmes (PLAN_ChuongTrinhDaoTaoChiTiet) for the
    ''' term of the course HocKyNamHoc. TBCHT is the mean of the subject marks (10-point scale)
    ''' weighted by credits, over the subjects counted in the average.
    ''' </summary>
    Public Class Diem_BLL
        Private mHoc_ky As Integer
        Private mNam_hoc As String = ""
        Private mID_lops As String = "0"
        Private mdtSV As DataTable
        Private mMonHoc As New ChuongTrinhDaoTao
        Private mThanhPhanDiem As New ThanhPhanDiemList

        Public Sub New()
        End Sub

        Public Sub New(ByVal ID_he As Integer, ByVal ID_dv As String, ByVal ID_Bomon As Integer, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String,
                       ByVal dsID_lop As String, ByVal dsID_dt As String, ByVal dtSV As DataTable, ByVal HocKyNamHoc As Integer)
            mHoc_ky = Hoc_ky
            mNam_hoc = Nam_hoc
            If dsID_lop IsNot Nothing AndAlso dsID_lop.Trim <> "" Then mID_lops = dsID_lop
            mdtSV = dtSV
            For Each r As DataRow In UDB.SelectTableP("SELECT m.ID_mon, m.Ky_hieu, m.Ten_mon, MAX(ct.So_hoc_trinh) AS So_hoc_trinh, MAX(ct.Khong_tinh_TBCHT) AS Khong_tinh_TBCHT" &
                    " FROM PLAN_ChuongTrinhDaoTaoChiTiet ct JOIN MARK_MonHoc m ON m.ID_mon = ct.ID_mon" &
                    " WHERE FIND_IN_SET(ct.ID_dt, REPLACE(@p0, ' ', '')) > 0 AND ct.Ky_thu = @p1 GROUP BY m.ID_mon, m.Ky_hieu, m.Ten_mon ORDER BY m.ID_mon",
                    If(dsID_dt, "0").ToString, HocKyNamHoc).Rows
                mMonHoc.Add(New ChuongTrinhDaoTaoChiTiet With {.ID_mon = CInt(r("ID_mon")), .Ky_hieu = r("Ky_hieu").ToString, .Ten_mon = r("Ten_mon").ToString,
                                                              .So_hoc_trinh = CInt(r("So_hoc_trinh")), .Khong_tinh_TBCHT = CInt(r("Khong_tinh_TBCHT")) <> 0})
            Next
            For Each r As DataRow In UDB.SelectTableP("SELECT ID_thanh_phan, Ky_hieu FROM MARK_ThanhPhanDiem ORDER BY ID_thanh_phan").Rows
                mThanhPhanDiem.Add(New ThanhPhanDiem With {.ID_thanh_phan = CInt(r("ID_thanh_phan")), .Ky_hieu = r("Ky_hieu").ToString})
            Next
        End Sub

        Public ReadOnly Property MonHoc As ChuongTrinhDaoTao
            Get
                Return mMonHoc
            End Get
        End Property

        Public ReadOnly Property ThanhPhanDiem As ThanhPhanDiemList
            Get
                Return mThanhPhanDiem
            End Get
        End Property

        ''' <summary>Study rank of a 10-point mean: 1 Xuất sắc (9), 2 Giỏi (8), 3 Khá (7), 4 Trung bình
        ''' khá (6), 5 Trung bình (5), 6 Yếu (4), 7 Kém.</summary>
        Public Shared Function XepLoaiHT(ByVal TBCHT As Double) As Integer
            If TBCHT >= 9 Then Return 1
            If TBCHT >= 8 Then Return 2
            If TBCHT >= 7 Then Return 3
            If TBCHT >= 6 Then Return 4
            If TBCHT >= 5 Then Return 5
            If TBCHT >= 4 Then Return 6
            Return 7
        End Function

        Public Shared Function TenXepLoai(ByVal ID_xep_loai As Integer) As String
            Select Case ID_xep_loai
                Case 1 : Return "Xuất sắc"
                Case 2 : Return "Giỏi"
                Case 3 : Return "Khá"
                Case 4 : Return "Trung bình khá"
                Case 5 : Return "Trung bình"
                Case 6 : Return "Yếu"
                Case 7 : Return "Kém"
            End Select
            Return ""
        End Function

        ''' <summary>
        ''' One row per student of the list with his marks: M&lt;ID_mon&gt; (subject mark), T&lt;ID_mon&gt;Thi
        ''' (exam), T&lt;ID_mon&gt;&lt;ID_thanh_phan&gt; (tests), TBCHT (0 without marks), So_tin_chi, So_mon_no
        ''' (subjects without a mark or under 5), So_mon_kiem_tra_duoi6, So_mon_thi_duoi6,
        ''' So_mon_diem_TP_duoi5, So_mon_diem_thi_duoi5.
        ''' </summary>
        Private Function BangDiem() As DataTable
            Dim dt As New DataTable
            For Each c As String In New String() {"ID_sv", "Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_lop"}
                dt.Columns.Add(c, If(c = "ID_sv", GetType(Integer), If(c = "Ngay_sinh", GetType(Object), GetType(String))))
            Next
            dt.Columns.Add("TBCHT", GetType(Double))
            For Each c As String In New String() {"So_tin_chi", "So_mon_no", "So_mon_kiem_tra_duoi6", "So_mon_thi_duoi6", "So_mon_diem_TP_duoi5", "So_mon_diem_thi_duoi5"}
                dt.Columns.Add(c, GetType(Integer))
            Next
            For i As Integer = 0 To mMonHoc.Count - 1
                Dim id As String = mMonHoc.ChuongTrinhDaoTaoChiTiet(i).ID_mon.ToString
                dt.Columns.Add("M" & id, GetType(Double))
                dt.Columns.Add("T" & id & "Thi", GetType(Double))
                For j As Integer = 0 To mThanhPhanDiem.Count - 1
                    dt.Columns.Add("T" & id & mThanhPhanDiem.ThanhPhanDiem(j).ID_thanh_phan, GetType(Double))
                Next
            Next
            If mdtSV Is Nothing Then Return dt

            Dim dtMon As DataTable = UDB.SelectTableP("SELECT m.ID_sv, m.ID_mon, m.Diem_thi, m.TBCMH FROM MARK_DiemMonHoc m" &
                " WHERE m.Hoc_ky = @p0 AND m.Nam_hoc = @p1 AND m.ID_sv IN (SELECT ds.ID_sv FROM STU_DanhSach ds WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p2, ' ', '')) > 0)",
                mHoc_ky, mNam_hoc, mID_lops)
            Dim dtTP As DataTable = UDB.SelectTableP("SELECT d.ID_sv, d.ID_mon, d.ID_thanh_phan, d.Diem FROM MARK_Diem d" &
                " WHERE d.ID_thanh_phan <> 0 AND d.Hoc_ky = @p0 AND d.Nam_hoc = @p1 AND d.ID_sv IN (SELECT ds.ID_sv FROM STU_DanhSach ds WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p2, ' ', '')) > 0)",
                mHoc_ky, mNam_hoc, mID_lops)

            For Each sv As DataRow In mdtSV.Rows
                Dim ID_sv As Integer = CInt(sv("ID_sv"))
                If dt.Select("ID_sv = " & ID_sv).Length > 0 Then Continue For
                Dim r As DataRow = dt.NewRow
                r("ID_sv") = ID_sv
                For Each c As String In New String() {"Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_lop"}
                    If mdtSV.Columns.Contains(c) Then r(c) = sv(c)
                Next
                Dim tong As Double = 0, tc As Integer = 0, no As Integer = 0, kt6 As Integer = 0, thi6 As Integer = 0, tp5 As Integer = 0, thi5 As Integer = 0
                For i As Integer = 0 To mMonHoc.Count - 1
                    Dim mon As ChuongTrinhDaoTaoChiTiet = mMonHoc.ChuongTrinhDaoTaoChiTiet(i)
                    Dim rows() As DataRow = dtMon.Select("ID_sv = " & ID_sv & " AND ID_mon = " & mon.ID_mon)
                    Dim M As Object = DBNull.Value
                    If rows.Length > 0 Then
                        M = rows(0)("TBCMH")
                        r("M" & mon.ID_mon) = M
                        r("T" & mon.ID_mon & "Thi") = rows(0)("Diem_thi")
                        If Not IsDBNull(rows(0)("Diem_thi")) Then
                            If CDbl(rows(0)("Diem_thi")) < 6 Then thi6 += 1
                            If CDbl(rows(0)("Diem_thi")) < 5 Then thi5 += 1
                        End If
                    End If
                    Dim duoi6 As Boolean = False, duoi5 As Boolean = False
                    For Each d As DataRow In dtTP.Select("ID_sv = " & ID_sv & " AND ID_mon = " & mon.ID_mon)
                        If r.Table.Columns.Contains("T" & mon.ID_mon & d("ID_thanh_phan").ToString) Then r("T" & mon.ID_mon & d("ID_thanh_phan").ToString) = d("Diem")
                        If Not IsDBNull(d("Diem")) AndAlso CDbl(d("Diem")) < 6 Then duoi6 = True
                        If Not IsDBNull(d("Diem")) AndAlso CDbl(d("Diem")) < 5 Then duoi5 = True
                    Next
                    If duoi6 Then kt6 += 1
                    If duoi5 Then tp5 += 1
                    If mon.Khong_tinh_TBCHT Then Continue For
                    tc += mon.So_hoc_trinh
                    If IsDBNull(M) OrElse CDbl(M) < 5 Then no += 1
                    If Not IsDBNull(M) Then tong += CDbl(M) * mon.So_hoc_trinh
                Next
                r("TBCHT") = If(tc > 0, Math.Round(tong / tc, 2), 0)
                r("So_tin_chi") = tc
                r("So_mon_no") = no
                r("So_mon_kiem_tra_duoi6") = kt6
                r("So_mon_thi_duoi6") = thi6
                r("So_mon_diem_TP_duoi5") = tp5
                r("So_mon_diem_thi_duoi5") = thi5
                dt.Rows.Add(r)
            Next
            Return dt
        End Function

        ''' <summary>
        ''' The marks of the term with the conduct score of dtRenLuyen (TongHop_DiemRenLuyenKy:
        ''' TBC_RL, Xep_loai_RL) and the study rank Xep_loai. Optional filters: TBCHT between
        ''' Tu_diem and Den_diem, every exam mark at least 6, every test mark at least 6.
        ''' </summary>
        Public Function TongHopDiemHocKy(ByVal Loai_kq As Byte, ByVal b1 As Boolean, ByVal b2 As Boolean, ByVal dtRenLuyen As DataTable,
                                         ByVal LocTBCHT As Boolean, ByVal Tu_diem As Double, ByVal Den_diem As Double,
                                         ByVal Thi6 As Boolean, ByVal DiemTP6 As Boolean) As DataTable
            Dim dt As DataTable = BangDiem()
            dt.Columns.Add("TBC_RL", GetType(Double))
            dt.Columns.Add("Xep_loai", GetType(String))
            dt.Columns.Add("Xep_loai_RL", GetType(String))
            For Each r As DataRow In dt.Rows
                r("Xep_loai") = TenXepLoai(XepLoaiHT(CDbl(r("TBCHT"))))
                r("TBC_RL") = 0
                r("Xep_loai_RL") = ""
                If dtRenLuyen IsNot Nothing Then
                    Dim rl() As DataRow = dtRenLuyen.Select("ID_sv = " & r("ID_sv").ToString)
                    If rl.Length > 0 Then
                        r("TBC_RL") = rl(0)("Tong_diem")
                        r("Xep_loai_RL") = rl(0)("Xep_loai")
                    End If
                End If
            Next
            Dim loc As String = "1 = 1"
            If LocTBCHT Then loc &= " AND TBCHT >= " & Tu_diem.ToString(Globalization.CultureInfo.InvariantCulture) & " AND TBCHT <= " & Den_diem.ToString(Globalization.CultureInfo.InvariantCulture)
            If Thi6 Then loc &= " AND So_mon_thi_duoi6 = 0"
            If DiemTP6 Then loc &= " AND So_mon_kiem_tra_duoi6 = 0"
            For Each r As DataRow In dt.Select("NOT (" & loc & ")")
                dt.Rows.Remove(r)
            Next
            dt.AcceptChanges()
            Return dt
        End Function

        ''' <summary>
        ''' The marks of the term for the scholarship run: TBCHT10 (10-point mean; TBCHT, TBCHT_HB and
        ''' TBCHT10_HB carry the same value), ID_xep_loai_HT / Xep_loai_HT, Tong_so_tin_chi_dk, and the
        ''' conduct of dtHanhKiem (TongHop_DiemRenLuyenKy): Tong_diem_rl, ID_xep_loai_RL, Xep_loai_RL.
        ''' </summary>
        Public Function TongHopDiemHocKy_XetHocBong(ByVal Loai As Integer, ByVal x As Integer, ByVal b1 As Boolean, ByVal b2 As Boolean,
                                                    ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal dtHanhKiem As DataTable) As DataTable
            Dim dt As DataTable = BangDiem()
            dt.Columns("TBCHT").ColumnName = "TBCHT10"
            For Each c As String In New String() {"TBCHT", "TBCHT_HB", "TBCHT10_HB", "Tong_diem_rl"}
                dt.Columns.Add(c, GetType(Double))
            Next
            dt.Columns.Add("ID_xep_loai_HT", GetType(Integer))
            dt.Columns.Add("Xep_loai_HT", GetType(String))
            dt.Columns.Add("ID_xep_loai_RL", GetType(Integer))
            dt.Columns.Add("Xep_loai_RL", GetType(String))
            dt.Columns.Add("Tong_so_tin_chi_dk", GetType(Integer))
            For Each r As DataRow In dt.Rows
                r("TBCHT") = r("TBCHT10")
                r("TBCHT_HB") = r("TBCHT10")
                r("TBCHT10_HB") = r("TBCHT10")
                r("Tong_so_tin_chi_dk") = r("So_tin_chi")
                r("ID_xep_loai_HT") = XepLoaiHT(CDbl(r("TBCHT10")))
                r("Xep_loai_HT") = TenXepLoai(CInt(r("ID_xep_loai_HT")))
                r("Xep_loai_RL") = ""
                If dtHanhKiem IsNot Nothing Then
                    Dim rl() As DataRow = dtHanhKiem.Select("ID_sv = " & r("ID_sv").ToString)
                    If rl.Length > 0 Then
                        r("Tong_diem_rl") = rl(0)("Tong_diem")
                        r("ID_xep_loai_RL") = rl(0)("ID_xep_loai")
                        r("Xep_loai_RL") = rl(0)("Xep_loai")
                    End If
                End If
            Next
            Return dt
        End Function
    End Class
End Namespace
