' Ranks the students for one scholarship fund and pays five months at each band's rate until the
' fund's allocation no longer covers the next student, then stores the counts and the total spent.
' The fund chosen in cmbID_quy_hb drives most of the form. Changing semester, year, He_dao_tao or
' fund type reloads that fund list. Picking a fund loads its totals and three student lists into
' form fields, and the radio-button handlers later bind those fields to grdView without querying
' again. XetHocBong writes its counts into labels before SaveKQXetHocBong parses them back, so
' those two steps must keep that order.
Imports ESS.BLL.Bussines
Imports ESS.BLL.BLL
Imports ESS.Entity
Imports ESS.Machine

Partial Public Class frmEDU_XetHocBong
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a ranked copy of the candidates with Dat_hb and So_tien_hb_5thang filled in for
    ''' students who are paid, and updates the labels and the stored result along the way. ToTable
    ''' builds a new table, so the caller must use the returned one.
    ''' </summary>
    Private Function XetHocBong(ByVal dt As DataTable) As DataTable
        Try
            'Sort dữ liệu vào dataview:
            Dim dvw As DataView = dt.DefaultView
            ' Highest TBCHT10 comes first, then highest Tong_diem_rl, then the lower band ID, so
            ' money follows the marks before the band.
            dvw.Sort = "TBCHT10 DESC, Tong_diem_rl DESC, ID_xep_loai_HB ASC"
            ' ToTable copies the rows in sorted order, so the loop below walks them ranked, while
            ' the caller's table keeps its own row order.
            dt = dvw.ToTable

            '************************************
            If Not dt.Columns.Contains("Dat_hb") Then
                ' Added only when missing, so a table that already has these columns keeps them; a
                ' row that is not paid keeps its earlier value, or DBNull in a newly added column.
                dt.Columns.Add("Dat_hb", GetType(Boolean))
            End If
            If Not dt.Columns.Contains("So_tien_hb_5thang") Then
                dt.Columns.Add("So_tien_hb_5thang", GetType(Integer))
            End If
            '*************************************

            Dim obj As New QuyHocBong_Bussines()
            ' The budget is the business layer's allocation total for the selected fund, while the
            ' monthly rates come from the fund row read just below.
            Dim So_tien As Integer = obj.GetTongTienPhanBo(CInt(cmbID_quy_hb.SelectedValue))

            Dim Da_chi As Integer = 0
            Dim sql As String = "Select * FROM STU_QuyHocBong WHERE ID_hb=" & CInt(cmbID_quy_hb.SelectedValue)
            Dim dtQuyHB As DataTable = UDB.SelectTable(sql)

            Dim So_xuat_sac As Integer = 0
            Dim So_gioi As Integer = 0
            Dim So_kha As Integer = 0
            ' Each award covers five months; this value sets both the cost test and the stored
            ' amount.
            Dim So_thang = 5

            Dim SV_bang_diem As Integer = 0

            For Each r As DataRow In dt.Rows
                Dim ID_xep_loai As Integer = CInt(r("ID_xep_loai_HB"))
                ' An empty fund table or an unreadable rate gives 0 here, and a 0 rate always
                ' passes the budget test, so such a student is marked paid with 0.
                Dim Tien_tung_thang As Integer = GetSoTienThang(ID_xep_loai, dtQuyHB)
                Dim So_tien_con_lai As Integer = So_tien - Da_chi

                Dim TimDat_TH As Boolean = False
                ' Only bands 1, 2 and 3 are paid; rows in any other band are skipped without
                ' touching Dat_hb and do not stop the loop.
                If ID_xep_loai = 1 Or ID_xep_loai = 2 Or ID_xep_loai = 3 Then TimDat_TH = True
                Dim BangDiem As Boolean = False

                ' The first student in a paid band whose five months no longer fit ends the whole
                ' pass, and later rows are not examined, even those in a cheaper band.
                If TimDat_TH Then
                    ' The remaining money must cover the award. Example: a budget of 10,000,000
                    ' and a band paying 1,000,000 a month costs 5,000,000 per student, so two
                    ' students are paid and a third ends the run.
                    If So_tien_con_lai >= (GetSoTienThang(ID_xep_loai, dtQuyHB) * So_thang) Then
                        ' Da_chi holds the running total, so So_tien_con_lai shrinks for each row
                        ' that follows.
                        Da_chi += Tien_tung_thang * So_thang
                        r("So_tien_hb_5thang") = Tien_tung_thang * So_thang
                        r("Dat_hb") = True
                        'Tinh so sv duoc hoc bong:
                        If ID_xep_loai = 1 Then So_xuat_sac += 1
                        If ID_xep_loai = 2 Then So_gioi += 1
                        If ID_xep_loai = 3 Then So_kha += 1

                    Else : Exit For ' Het tien !
                    End If
                End If
            Next

            ' SaveKQXetHocBong parses these labels with Integer.Parse, so they must be set before
            ' it runs.
            lbSoXS.Text = So_xuat_sac
            lbSoGioi.Text = So_gioi
            lbSoKha.Text = So_kha
            ' The ###,### pattern groups thousands, so 15000000 shows as 15,000,000 with the
            ' current culture's separator, and a total of 0 shows as empty text.
            lbTongChi.Text = String.Format("{0:###,###}", Da_chi)
            lbGhiChu.Text = IIf(SV_bang_diem > 0, SV_bang_diem & " SV bằng điểm", "")
            SaveKQXetHocBong(Da_chi)

            Return dt
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reports a tie: True only when both rows exist and their TBCHT10, Tong_diem_rl and
    ''' ID_xep_loai_HB match as text, ignoring case. An index past the last row gives False, but a
    ''' negative index is not checked and makes Rows throw.
    ''' </summary>
    Public Function KiemTraSinhVienBangDiem(ByVal dtDiemSV As DataTable, ByVal ID_sv1_index As Integer, ByVal ID_sv2_index As Integer) As Boolean
        Dim kq As Boolean = False
        If dtDiemSV.Rows.Count - 1 < ID_sv1_index Or dtDiemSV.Rows.Count - 1 < ID_sv2_index Then Return False
        If dtDiemSV.Rows(ID_sv1_index)("TBCHT10").ToString.ToUpper = dtDiemSV.Rows(ID_sv2_index)("TBCHT10").ToString.ToUpper Then
            If dtDiemSV.Rows(ID_sv1_index)("Tong_diem_rl").ToString.ToUpper = dtDiemSV.Rows(ID_sv2_index)("Tong_diem_rl").ToString.ToUpper Then
                If dtDiemSV.Rows(ID_sv1_index)("ID_xep_loai_HB").ToString.ToUpper = dtDiemSV.Rows(ID_sv2_index)("ID_xep_loai_HB").ToString.ToUpper Then Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Builds the result record from the fund's budget and the label counts, deletes the fund's old
    ''' result and then inserts the new one, so a rerun writes a fresh record.
    ''' </summary>
    Private Sub SaveKQXetHocBong(ByVal tongSoTienDaPhanBo As Integer)
        Try

            Dim dtHB As DataTable = UDB.SelectTable("Select Sotien_ngansach FROM STU_QuyHocBong Where ID_hb = " & CInt(cmbID_quy_hb.SelectedValue))

            Dim objHB_Kq As New QuyHocBongKetQua
            objHB_Kq.ID_hb = CInt(cmbID_quy_hb.SelectedValue)
            ' With no fund row, Sotien_ngansach keeps the entity's default value.
            If dtHB.Rows.Count > 0 Then objHB_Kq.Sotien_ngansach = CDbl(dtHB.Rows(0)("Sotien_ngansach"))
            ' Integer.Parse needs plain digits, so these labels must hold ungrouped counts, which
            ' is what XetHocBong and ShowTongTienPhanBo write into them.
            objHB_Kq.XuatSac = Integer.Parse(lbSoXS.Text)
            objHB_Kq.Gioi = Integer.Parse(lbSoGioi.Text)
            objHB_Kq.Kha = Integer.Parse(lbSoKha.Text)
            objHB_Kq.Tong_chi = tongSoTienDaPhanBo
            objHB_Kq.GhiChu = lbGhiChu.Text
            'Delete Data
            Dim iR As Integer = New QuyHocBong_Bussines().ESSQuyHocBongKetQua_Delete(objHB_Kq)
            'Insert Data
            iR = New QuyHocBong_Bussines().ESSQuyHocBong_Insert_KetQua(objHB_Kq)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Maps band 1, 2 or 3 to the So_tien_xuat_sac, So_tien_gioi or So_tien_kha column of the first
    ''' fund row. Any other band leaves the column name empty, the lookup throws, and the empty
    ''' catch makes the function return 0. An empty table or a DBNull rate also gives 0.
    ''' </summary>
    Private Function GetSoTienThang(ByVal ID_xep_loai As Integer, ByVal dt As DataTable) As Integer
        Try
            If dt.Rows.Count > 0 Then
                Dim column As String = ""
                If ID_xep_loai = 1 Then column = "So_tien_xuat_sac"
                If ID_xep_loai = 2 Then column = "So_tien_gioi"
                If ID_xep_loai = 3 Then column = "So_tien_kha"
                Return CInt(dt.Rows(0)(column))
            Else : Return 0
            End If
        Catch ex As Exception
        End Try
    End Function

#Region " 0. Init form"
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills the semester, year, fund-type and faculty combos, plus the He_dao_tao list from a
    ''' Lop_BLL built on the user's dsID_lop.
    ''' </summary>
    Private Sub Fill_Combo()
        Dim dt As DataTable
        'Học kỳ và Niên khóa:
        Call Add_Hocky(cmbHoc_ky)
        Call Add_Namhoc(cmbNam_hoc)
        Dim obj As New DanhMuc_BLL

        dt = obj.DanhMuc_Load("ACC_LoaiQuy", "ID_quy", "Loai_quy")
        FillCombo(cmbID_quy, dt)

        Dim obj1 As New Lop_BLL(gobjNguoiDung.dsID_lop, -1, -1, 1)
        dt = obj1.He_dao_tao
        FillCombo(cmbID_he, dt)

        dt = obj.DanhMuc_Load("STU_Khoa", "ID_Khoa", "Ten_khoa")
        FillCombo(cmbID_khoa, dt)

    End Sub
#End Region

#Region " 1. Private functions"
    ''' <summary>
    ''' Disposing ErrorProvider1 clears marks left by an earlier check. A missing or negative fund
    ''' selection marks the combo, shows a message, moves focus to it and returns False.
    ''' </summary>
    Private Function CheckInputData() As Boolean
        'Khai bao bien hien thi loi
        Dim ctrFocus As Control = Nothing
        If Not ErrorProvider1 Is Nothing Then ErrorProvider1.Dispose()
        '---------------------------------------------------------------
        'cmbID_quy_hb:
        If cmbID_quy_hb.SelectedValue Is Nothing Then
            SetErrPro(cmbID_quy_hb, ErrorProvider1, "Bạn hãy chọn đối phân bổ học bổng !", ErrorIconAlignment.MiddleLeft)
            If ctrFocus Is Nothing Then ctrFocus = cmbID_quy_hb
        ElseIf cmbID_quy_hb.SelectedValue < 0 Then
            SetErrPro(cmbID_quy_hb, ErrorProvider1, "Bạn hãy chọn đối phân bổ học bổng !", ErrorIconAlignment.MiddleLeft)
            If ctrFocus Is Nothing Then ctrFocus = cmbID_quy_hb
        End If
        '---------------------------------------------------------------
        If Not ctrFocus Is Nothing Then
            Beep()
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            Call ctrFocus.Focus()
            Return False
        End If
        '---------------------------------------------------------------
        Return True
    End Function

#End Region

#Region "3. Control events"

    ''' <summary>
    ''' One handler serves four combos, and each change reloads the fund list for the chosen
    ''' semester and year; nothing runs while Loader is False.
    ''' </summary>
    Private Sub cmbID_he_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        cmbID_he.SelectedIndexChanged, cmbID_quy.SelectedIndexChanged, _
        cmbNam_hoc.SelectedIndexChanged, cmbHoc_ky.SelectedIndexChanged
        Try
            If Not Loader Then Exit Sub

            Dim obj As New QuyHocBong_Bussines(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
            Dim dt As DataTable = obj.DanhSach_ID_hb
            ' Filled_CmbID_phan_bo stays False while the fund combo refills, so its own handler
            ' ignores the events FillCombo raises; the explicit call afterwards refreshes once
            ' with the final selection.
            Filled_CmbID_phan_bo = False
            FillCombo(cmbID_quy_hb, dt)
            Filled_CmbID_phan_bo = True
            cmbID_phan_bo_SelectedIndexChanged(sender, e)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmbID_phan_bo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbID_quy_hb.SelectedIndexChanged
        Try
            If Not Filled_CmbID_phan_bo Then Exit Sub
            If cmbID_quy_hb.SelectedValue <= 0 Then Exit Sub

            ShowTongTienPhanBo()

            ' "0" is the class list used when the fund row is missing or its ID_lops is empty.
            dsID_lop = "0"
            Dim dt As Object = UDB.SelectTable("Select ID_lops FROM STU_QuyHocBong WHERE ID_hb=" & CInt(cmbID_quy_hb.SelectedValue))
            If (dt.Rows.Count > 0 AndAlso dt.Rows(0)("ID_lops").ToString <> "") Then dsID_lop = dt.Rows(0)("ID_lops").ToString


            Dim obj As New DanhSachHocBong_BLL(dsID_lop, CInt(cmbHoc_ky.Text), cmbNam_hoc.Text)

            Dim So_thich_can As Integer = 0
            Dim So_thich_dat As Integer = 0
            ' The three lists are stored in form fields so the option handlers can rebind them
            ' without another query.
            dtDaXet = obj.DanhSachSV_DaXet(cmbID_quy_hb.SelectedValue, So_thich_can, So_thich_dat)
            dtChuaXet = obj.DanhSachSV_ChuaDat(cmbID_quy_hb.SelectedValue)
            dtDuDK = obj.DanhSachSV_DuDieuKien(cmbID_quy_hb.SelectedValue)

            ' Bind du lieu
            Dim dgv As DataView
            ' The checked option picks which stored list the grid shows, and the reviewed list is
            ' the fallback.
            If optChua_xet.Checked Then
                dgv = dtChuaXet.DefaultView
            ElseIf opt_DuDK.Checked Then
                dgv = dtDuDK.DefaultView
            Else
                dgv = dtDaXet.DefaultView
            End If

            ' Within a band the best marks come first.
            If radThang4.Checked Then
                ' radThang4 decides whether TBCHT_HB or TBCHT10_HB leads the marks keys, and
                ' because ID_xep_loai_hb sorts first, bands never interleave.
                dgv.Sort = "ID_xep_loai_hb ASC,TBCHT_HB DESC,TBCHT10_HB DESC,TBCHT DESC,TBCHT10 DESC,Tong_diem_rl DESC"
            Else
                dgv.Sort = "ID_xep_loai_hb ASC,TBCHT10_HB DESC,TBCHT_HB DESC,TBCHT10 DESC,TBCHT DESC,Tong_diem_rl DESC"
            End If


            grdView.DataSource = dgv

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Always shows the fund budget, plus the saved counts and total when a saved result exists;
    ''' otherwise the counts and total show 0. A missing fund row makes Rows(0) throw, and the error
    ''' passes to the caller.
    ''' </summary>
    Sub ShowTongTienPhanBo()
        Try
            Dim dt As DataTable = UDB.SelectTable("Select * FROM STU_QuyHocBongKetQua Where ID_hb = " & CInt(cmbID_quy_hb.SelectedValue))
            Dim dtHB As DataTable = UDB.SelectTable("Select Sotien_ngansach FROM STU_QuyHocBong Where ID_hb = " & CInt(cmbID_quy_hb.SelectedValue))
            If dt.Rows.Count > 0 And dtHB.Rows.Count > 0 Then
                lbTongTienPB.Text = String.Format("{0:###,###}", Double.Parse(dtHB.Rows(0)("Sotien_ngansach").ToString))
                lbSoXS.Text = dt.Rows(0)("Xuat_sac")
                lbSoGioi.Text = dt.Rows(0)("Gioi")
                lbSoKha.Text = dt.Rows(0)("Kha")
                lbTongChi.Text = String.Format("{0:###,###}", Double.Parse(dt.Rows(0)("Tong_chi").ToString))
            Else
                lbTongTienPB.Text = String.Format("{0:###,###}", Double.Parse(dtHB.Rows(0)("Sotien_ngansach").ToString))
                lbSoXS.Text = 0
                lbSoGioi.Text = 0
                lbSoKha.Text = 0
                lbTongChi.Text = 0
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Rebinds the not-yet-awarded list stored by the fund handler, and also reloads dsID_lop from
    ''' the fund's allocation.
    ''' </summary>
    Private Sub optChua_xet_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optChua_xet.CheckedChanged
        Try
            If Not Loader Then Exit Sub
            If cmbID_quy_hb.SelectedValue Is Nothing Then Exit Sub

            Dim obj As New QuyHocBongPhanBo_BLL(mQuy_hb.ID_hb, gobjNguoiDung.dsID_lop)
            Dim objQuy_hb As New ESS.Entity.Entity.QuyHocBongPhanBo
            objQuy_hb = obj.HienThi_ESSQuyHocBongPhanBo(CInt(cmbID_quy_hb.SelectedValue))
            dsID_lop = obj.Lop_Phan_Bo(cmbID_quy_hb.SelectedValue)
            If Not dtChuaXet Is Nothing Then
                grdView.DataSource = dtChuaXet.DefaultView
            Else
                txtSo_sv.Text = 0
                grdView.DataSource = Nothing
            End If

            ' RowCount is read after binding, so it is 0 when the source was cleared.
            lblNum_sv.Text = grdView.RowCount.ToString

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        Finally
            ' Runs on every exit path, including the early Exit Sub lines, so the cursor is always
            ' reset.
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Binds the reviewed list and puts its row count in txtSo_sv. txtSoxuat_con becomes
    ''' txtTong_soxuat minus that count, so 10 and 7 leave 3.
    ''' </summary>
    Private Sub optDa_xet_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDa_xet.CheckedChanged
        Try

            If Not Loader Then Exit Sub
            If cmbID_quy_hb.SelectedValue Is Nothing Then Exit Sub

            If Not dtDaXet Is Nothing Then
                txtSo_sv.Text = dtDaXet.Rows.Count
                lblNum_sv.Text = dtDaXet.Rows.Count
                If dtDaXet.Rows.Count > 0 Then
                    ' This sort has three keys, fewer than the fund handler uses, so rows that tie
                    ' on these keys may appear in a different order after switching options.
                    If radThang4.Checked Then
                        dtDaXet.DefaultView.Sort = "ID_xep_loai_hb ASC,TBCHT_HB DESC,Tong_diem_rl DESC"
                    Else : dtDaXet.DefaultView.Sort = "ID_xep_loai_hb ASC,TBCHT10_HB DESC,Tong_diem_rl DESC"
                    End If

                End If
                grdView.DataSource = dtDaXet.DefaultView
                lblNum_sv.Text = grdView.RowCount.ToString
            Else
                txtSo_sv.Text = 0
                lblNum_sv.Text = 0
                grdView.DataSource = Nothing
            End If
            ' Prefixing "0" lets an empty box read as 0. Example: "10" and "" give 10.
            txtSoxuat_con.Text = CInt("0" + txtTong_soxuat.Text) - CInt("0" + txtSo_sv.Text)

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Works like the reviewed-list handler but for dtDuDK, with the same sort keys and the same
    ''' remaining-count arithmetic.
    ''' </summary>
    Private Sub opt_DuDK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt_DuDK.CheckedChanged
        Try

            If Not Loader Then Exit Sub
            If cmbID_quy_hb.SelectedValue Is Nothing Then Exit Sub

            If Not dtDuDK Is Nothing Then
                txtSo_sv.Text = dtDuDK.Rows.Count
                lblNum_sv.Text = dtDuDK.Rows.Count
                If dtDuDK.Rows.Count > 0 Then
                    If radThang4.Checked Then
                        dtDuDK.DefaultView.Sort = "ID_xep_loai_hb ASC,TBCHT_HB DESC,Tong_diem_rl DESC"
                    Else : dtDuDK.DefaultView.Sort = "ID_xep_loai_hb ASC,TBCHT10_HB DESC,Tong_diem_rl DESC"
                    End If

                End If
                grdView.DataSource = dtDuDK.DefaultView
                lblNum_sv.Text = grdView.RowCount.ToString
            Else
                txtSo_sv.Text = 0
                lblNum_sv.Text = 0
                grdView.DataSource = Nothing
            End If
            txtSoxuat_con.Text = CInt("0" + txtTong_soxuat.Text) - CInt("0" + txtSo_sv.Text)

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End Try
    End Sub
    Private Sub cmdXetHB_ThuCong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXetHB_ThuCong.Click

    End Sub

    ''' <summary>
    ''' Stored results for the funds matching ID_nganh, Tu_khoa, Hoc_ky and Nam_hoc; doubling single
    ''' quotes keeps a quote in the year inside the SQL string literal.
    ''' </summary>
    Private Function GetKetQuaHocBong(ByVal ID_nganh As Integer, ByVal Khoa_hoc As Integer, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
        Dim Sql As String = "Select kq.*  FROM STU_QuyHocBong qhb " & _
                            " JOIN STU_QuyHocBongKetQua kq ON kq.ID_hb = qhb.ID_hb " & _
                            " WHERE ID_nganh = " & ID_nganh & " AND Tu_khoa = " & Khoa_hoc & _
                            " AND Hoc_ky = " & Hoc_ky & " AND Nam_hoc = '" & Replace(Nam_hoc, "'", "''") & "'"
        Return UDB.SelectTable(Sql)
    End Function

    ''' <summary>
    ''' Classification rows that share the fund's ID_nganh, Tu_khoa/Khoa_hoc, Hoc_ky and Nam_hoc,
    ''' found by joining on those four columns.
    ''' </summary>
    Private Function GetDinhMucHocBong(ByVal ID_hb As Integer) As DataTable
        Dim Sql As String = "Select pl.*  FROM STU_PhanLoaiHocBong pl " & _
            " JOIN STU_QuyHocBong q On q.ID_nganh = pl.ID_nganh" & _
            " AND q.Tu_khoa = pl.Khoa_hoc " & _
            " AND q.Hoc_ky = pl.Hoc_ky AND q.Nam_hoc = pl.Nam_hoc " & _
            " WHERE q.ID_hb = " & ID_hb
        Return UDB.SelectTable(Sql)
    End Function
    ''' <summary>
    ''' Sums HB_HT over those rows, so rows of 800000 and 1200000 give 2000000, and no rows give 0.
    ''' </summary>
    Private Function GetTong_tien_1_thang(ByVal ID_hb As Integer) As Integer
        Dim dt As DataTable = GetDinhMucHocBong(ID_hb)
        Dim So_tien As Integer = 0
        For Each r As DataRow In dt.Rows
            So_tien += r("HB_HT")
        Next
        Return So_tien
    End Function
    ''' <summary>
    ''' Returns the budget of the first fund that matches all four values, or 0 when none match;
    ''' when several match, only row 0 is read.
    ''' </summary>
    Private Function GetTongTienPhanBo(ByVal ID_nganh As Integer, ByVal Khoa_hoc As Integer, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As Integer
        Dim Sql As String = "SELECT * FROM STU_QuyHocBong WHERE ID_nganh =" & ID_nganh & _
        " AND Tu_khoa = " & Khoa_hoc & _
        " AND Hoc_ky = " & Hoc_ky & " AND Nam_hoc = '" & Replace(Nam_hoc, "'", "''") & "'"
        Dim dt As DataTable = UDB.SelectTable(Sql)
        If dt.Rows.Count > 0 Then Return CInt(dt.Rows(0)("Sotien_ngansach"))
        Return 0
    End Function
    ''' <summary>
    ''' The count label follows the bound DataView. A null source, or one that is not a DataView,
    ''' fails at the cast or at Count, and the empty catch leaves the label unchanged.
    ''' </summary>
    Private Sub grdView_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdView.DataSourceChanged
        Try
            Dim obj As DataView = grdView.DataSource
            lblNum_sv.Text = obj.Count
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The semester text must convert with CInt, and the empty catch hides any failure in this
    ''' handler.
    ''' </summary>
    Private Sub btnDanhSach_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDanhSach.ItemClick
        Try
            Dim hk As Integer = CInt(cmbHoc_ky.Text)
            Dim nh As String = cmbNam_hoc.Text
            Dim pats(1) As SqlClient.SqlParameter
            pats(0) = New SqlClient.SqlParameter("@Hoc_ky", hk)
            pats(1) = New SqlClient.SqlParameter("@Nam_hoc", nh)
            Dim dt As DataTable = UDB.SelectTableSP("STU_HocBong_LoadDanhSach", pats)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The empty catch hides export errors, so a failed export shows nothing.
    ''' </summary>
    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            ExportToExcel(grdView)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Prints the full list for the semester and year chosen in the combos, titled with both. With
    ''' no Try block, a semester text that is not numeric throws out of the handler.
    ''' </summary>
    Private Sub btnPrintAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAll.Click
        Dim hk As Integer = CInt(cmbHoc_ky.Text)
        Dim nh As String = cmbNam_hoc.Text
        Dim pats(1) As SqlClient.SqlParameter
        pats(0) = New SqlClient.SqlParameter("@Hoc_ky", hk)
        pats(1) = New SqlClient.SqlParameter("@Nam_hoc", nh)
        Dim dt As DataTable = UDB.SelectTableSP("STU_HocBong_LoadDanhSach", pats)

        Dim rpt As New rptHocBong_HY(dt, "HỌC KỲ " & hk & " NĂM HỌC " & nh)
        PrintXtraReport(rpt)

    End Sub

#End Region

End Class
