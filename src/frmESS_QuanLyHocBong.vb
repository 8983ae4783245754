' Drives a form that totals a tree-selected class group's term results, lets the user tick
' qualifying students, stores or deletes their awards, and prints faculty summaries. Picking a
' node in TreeViewLop1 fills the class and programme lists and the student table held in the
' fields. cmdAdd_Click needs that table to build the grid through Diem_BLL, and it keeps the
' Diem_BLL instance so the column setup can read its subjects and mark components. The update and
' remove buttons read the editable Du_dieu_kien column from the grid's view, change the database,
' then call cmdAdd_Click again to refresh. The report handlers load the award list through stored
' procedures and count it per faculty.
Imports System.Data.SqlClient
Imports ESS.Machine
Public Class frmESS_QuanLyHocBong
    ''' <summary>
    ''' Class list from the last tree selection; stays "0" until a node with a class list is picked,
    ''' and is passed to Diem_BLL at each build.
    ''' </summary>
    Dim dsID_lop As String = "0"
    Dim dsID_dt As String = "0"
    ''' <summary>
    ''' Student table of the current tree selection; cmdAdd_Click builds nothing while it has no
    ''' rows.
    ''' </summary>
    Dim mdtDanhSachSinhVien As New DataTable
    ''' <summary>
    ''' Replaced on each build that has students; the column setup later in cmdAdd_Click reads its
    ''' MonHoc and ThanhPhanDiem lists to name the per-subject grid columns.
    ''' </summary>
    Dim clsDiem As New ESS.BLL.BLL.Diem_BLL
    Private Sub frmESS_QuanLyHocBong_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TreeViewLop1.Load_TreeView()
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        Try
            ' Moves the year selection one entry before the one Add_Namhoc left selected; moving
            ' below the first entry may throw, which the empty catch ignores.
            cmbNam_hoc.SelectedIndex = cmbNam_hoc.SelectedIndex - 1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid. The old binding and columns are cleared so the grid regenerates columns
    ''' from the new table, then the inputs are validated and results are totalled for the selected
    ''' classes and term.
    ''' </summary>
    Private Sub cmdAdd_Click(sender As Object, e As EventArgs) Handles cmdAdd.Click
        Me.Cursor = Cursors.WaitCursor
        Me.grcDanhSach.DataSource = Nothing
        Me.grvDanhSach.Columns.Clear()

        Try
            If CheckValidate() = True Then
                Dim Loai_kq As Byte = 1
                Dim Tu_diem_ As Double = 0
                Dim Den_diem_ As Double = 0

                ' An empty bound becomes 0, so with the filter unticked (both boxes cleared by the
                ' check box handler) both bounds are 0.
                If txtTu_diem.Text.Trim <> "" Then
                    Tu_diem_ = Convert.ToDouble(txtTu_diem.Text)
                Else
                    Tu_diem_ = 0
                End If

                If txtDen_diem.Text.Trim <> "" Then
                    Den_diem_ = Convert.ToDouble(txtDen_diem.Text)
                Else
                    Den_diem_ = 0
                End If

                Dim ID_dv As String
                Dim Hoc_ky As Integer
                Dim Nam_hoc As String
                Dim ID_he As Integer
                Dim Hoc_ky_Nam_hoc As Integer
                ID_dv = gobjUser.ID_dv

                Hoc_ky = CInt(cmbHoc_ky.SelectedValue)
                Nam_hoc = cmbNam_hoc.Text

                ID_he = TreeViewLop1.ID_he
                ' Ky2to10 turns semester, year and the tree's Nien_khoa into one integer term
                ' value, which Diem_BLL receives as its last argument.
                Hoc_ky_Nam_hoc = Ky2to10(Hoc_ky, Nam_hoc, TreeViewLop1.Nien_khoa)

                ' Refreshed from the tree at each build, whereas dsID_lop only changes in the
                ' node-selected handler.
                dsID_dt = TreeViewLop1.ID_dt_list

                If mdtDanhSachSinhVien.Rows.Count > 0 Then
                    Dim REN_LUYEN As New ESS.BLL.BLL.DiemRenLuyen_BLL(TreeViewLop1.ID_lop_list)
                    Dim dtRenLuyen As DataTable = REN_LUYEN.TongHop_DiemRenLuyenKy(cmbHoc_ky.Text, cmbNam_hoc.Text)
                    clsDiem = New ESS.BLL.BLL.Diem_BLL(ID_he, ID_dv, gobjUser.ID_Bomon, Hoc_ky, Nam_hoc, dsID_lop, dsID_dt, mdtDanhSachSinhVien, Hoc_ky_Nam_hoc)
                    ' The result table carries the TBC_RL and So_mon_kiem_tra_duoi6 columns that
                    ' the row filter below relies on.
                    Dim dtDTB As DataTable = clsDiem.TongHopDiemHocKy(Loai_kq, True, True, dtRenLuyen, ckLoc_theo_DTBCHT.Checked, Tu_diem_, Den_diem_, ckThi_5.Checked, ckDiemTP_6.Checked)
                    Dim dv As DataView
                    ' Starts with an always-true condition so each optional test can be appended
                    ' with AND; with both boxes ticked the filter reads 1=1 AND
                    ' So_mon_kiem_tra_duoi6 = 0 AND TBC_RL >= 80.
                    Dim tinhdk As String = "1=1 "
                    If ckDiemTP_6.Checked = True Then
                        tinhdk &= " AND So_mon_kiem_tra_duoi6 = 0 "
                    End If
                    If ckDiem_RL.Checked = True Then
                        tinhdk &= " AND TBC_RL >= 80"
                    End If
                    dv = dtDTB.DefaultView
                    ' The filter sits on the table's DefaultView, the view the update and remove
                    ' buttons read back from the grid, so rows outside it are neither shown nor
                    ' acted on.
                    dv.RowFilter = tinhdk
                    ' Adds the tick column that the update and remove buttons read, and a column
                    ' for the award name already stored for the term.
                    dtDTB.Columns.Add("Du_dieu_kien", GetType(Boolean))
                    dtDTB.Columns.Add("Loai_hoc_bong", GetType(String))
                    Dim loaihb As String
                    For i = 0 To dtDTB.Rows.Count - 1
                        ' Every row, including ones the filter hides, starts unticked so the
                        ' column never holds DBNull when compared to True later.
                        dtDTB.Rows(i)("Du_dieu_kien") = False
                        loaihb = ""
                        Try

                            ' Looks up the award already saved for this student and term; with
                            ' none, Rows(0) throws and the empty catch leaves Loai_hoc_bong as
                            ' DBNull. With several, only the first is shown. Apostrophes in the
                            ' year are doubled to keep the SQL literal intact.
                            loaihb = UDB.SelectTable("SELECT Ten_kkht FROM STU_hoc_bong hb INNER JOIN STU_KKHT kkht ON hb.ID_kkht = kkht.ID_kkht " & _
                                                     "WHERE ID_sv = " & dtDTB.Rows(i)("ID_sv") & " AND Hoc_ky = " & CInt(cmbHoc_ky.Text) & " AND Nam_hoc = '" & cmbNam_hoc.Text.Replace("'", "''") & "'").Rows(0)(0)
                            dtDTB.Rows(i)("Loai_hoc_bong") = loaihb
                        Catch ex As Exception

                        End Try


                    Next


                    Me.grcDanhSach.DataSource = dtDTB
                Else
                    Me.grcDanhSach.DataSource = Nothing
                End If

            End If
            ' Runs even when validation failed or no students were loaded; with no table bound,
            ' dt.Columns throws and this catch skips all formatting.
            Try
                Dim dt As DataTable
                dt = Me.grcDanhSach.DataSource
                ' Hides and locks every column first, then re-enables the few named below, so any
                ' other column from Diem_BLL stays hidden.
                For col = 0 To dt.Columns.Count - 1
                    Try
                        Me.grvDanhSach.Columns(dt.Columns(col).ColumnName.ToString).Visible = False
                        Me.grvDanhSach.Columns(dt.Columns(col).ColumnName.ToString).AppearanceCell.BackColor = Color.Snow
                        Me.grvDanhSach.Columns(dt.Columns(col).ColumnName.ToString).OptionsColumn.AllowEdit = False
                    Catch ex As Exception

                    End Try

                Next
                With Me.grvDanhSach
                    .Columns("Du_dieu_kien").Visible = True
                    ' The only editable column; its ticks are the selection the update and remove
                    ' buttons act on.
                    .Columns("Du_dieu_kien").OptionsColumn.AllowEdit = True
                    .Columns("Du_dieu_kien").Caption = "Đủ ĐK nhận HB"
                    .Columns("Loai_hoc_bong").Visible = True
                    .Columns("Loai_hoc_bong").Caption = "Loại học bổng"
                    .Columns("Ma_sv").Visible = True
                    .Columns("Ho_ten").Visible = True
                    .Columns("TBCHT").Visible = True
                    .Columns("TBC_RL").Visible = True
                    .Columns("Xep_loai").Visible = True
                    .Columns("Ma_sv").Caption = "Mã sv"
                    .Columns("Ho_ten").Caption = "Họ tên"
                    .Columns("TBCHT").Caption = "TBC học tập"
                    .Columns("Xep_loai").Caption = "Xếp loại"
                    .Columns("TBC_RL").Caption = "TBC Rèn luyện"
                End With

                ' Ten colours, one per subject index 0 to 9; from index 10, listMauNen(col) throws
                ' and the per-subject catch stops that subject after its visibility and caption
                ' are set.
                Dim listMauNen As New List(Of Color)
                listMauNen.Add(Color.DarkSeaGreen)
                listMauNen.Add(Color.PeachPuff)
                listMauNen.Add(Color.Thistle)
                listMauNen.Add(Color.Goldenrod)
                listMauNen.Add(Color.Tan)
                listMauNen.Add(Color.LightBlue)
                listMauNen.Add(Color.DarkKhaki)
                listMauNen.Add(Color.DarkSeaGreen)
                listMauNen.Add(Color.Gray)
                listMauNen.Add(Color.Linen)
                For col = 0 To clsDiem.MonHoc.Count - 1
                    With clsDiem.MonHoc.ChuongTrinhDaoTaoChiTiet(col)
                        ' Subjects excluded from TBCHT keep their columns hidden.
                        If .Khong_tinh_TBCHT = False Then
                            Try
                                ' Result columns follow a naming scheme: M plus ID_mon for the
                                ' subject mark, T plus ID_mon plus Thi for the exam, and T plus
                                ' ID_mon plus ID_thanh_phan for each component; for ID_mon 12 and
                                ' component 3 these are M12, T12Thi and T123.
                                Me.grvDanhSach.Columns("M" & .ID_mon.ToString).Visible = True
                                Me.grvDanhSach.Columns("M" & .ID_mon.ToString).Caption = .Ten_mon
                                Me.grvDanhSach.Columns("M" & .ID_mon.ToString).AppearanceCell.BackColor = listMauNen(col)
                                Dim dtDanhSach As DataTable = CType(Me.grcDanhSach.DataSource, DataTable)
                                Dim colTongHopThi As New DataColumn("T" & .ID_mon.ToString & "Thi")
                                If dtDanhSach.Columns.Contains(colTongHopThi.ColumnName) = True Then
                                    ' Exam and component columns are shown only if chkDiemTP was
                                    ' ticked when the build ran.
                                    Me.grvDanhSach.Columns(colTongHopThi.ColumnName).Visible = chkDiemTP.Checked
                                    Me.grvDanhSach.Columns(colTongHopThi.ColumnName).Caption = .Ky_hieu
                                    Me.grvDanhSach.Columns(colTongHopThi.ColumnName).AppearanceCell.BackColor = listMauNen(col)
                                End If
                                For cl = 0 To clsDiem.ThanhPhanDiem.Count - 1
                                    Dim colTongHop As New DataColumn("T" & .ID_mon.ToString & clsDiem.ThanhPhanDiem.ThanhPhanDiem(cl).ID_thanh_phan.ToString)
                                    If dtDanhSach.Columns.Contains(colTongHop.ColumnName) = True Then
                                        Me.grvDanhSach.Columns(colTongHop.ColumnName).Visible = chkDiemTP.Checked
                                        ' The caption ends up as the component's Ky_hieu, because
                                        ' the assignment two lines down overwrites the subject's.
                                        Me.grvDanhSach.Columns(colTongHop.ColumnName).Caption = .Ky_hieu
                                        Me.grvDanhSach.Columns(colTongHop.ColumnName).AppearanceCell.BackColor = listMauNen(col)
                                        Me.grvDanhSach.Columns(colTongHop.ColumnName).Caption = clsDiem.ThanhPhanDiem.ThanhPhanDiem(cl).Ky_hieu
                                    End If
                                Next
                            Catch ex As Exception

                            End Try
                        End If
                    End With

                Next
            Catch ex As Exception

            End Try
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Checks the inputs in order and stops at the first problem, showing a message, focusing the
    ''' control and returning False; the bounds are only checked while the TBCHT filter is ticked.
    ''' </summary>
    Private Function CheckValidate() As Boolean
        If cmbHoc_ky.SelectedIndex < 0 Then
            Thongbao("Bạn phải chọn học kỳ trước khi tổng hợp", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            cmbHoc_ky.Focus()
            Return False
        End If
        If cmbNam_hoc.Text = "" Then
            Thongbao("Bạn phải chọn năm học trước khi tổng hợp", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            cmbNam_hoc.Focus()
            Return False
        End If
        ' Requires a tree selection that yields a positive Khoa_hoc.
        If TreeViewLop1.Khoa_hoc <= 0 Then
            Thongbao("Bạn phải chọn đến khóa đào tạo !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return False
        End If
        If ckLoc_theo_DTBCHT.Checked = True Then
            ' Length is tested on untrimmed text, so a box holding only spaces passes here and
            ' then fails IsNumeric.
            If txtTu_diem.Text.Length > 0 Then
                If Not IsNumeric(txtTu_diem.Text.Trim) Then
                    Thongbao("Bạn phải nhập Điểm TBCHT cần lọc ", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                    txtTu_diem.Focus()
                    Return False
                Else
                    ' Accepts 0 through 10 inclusive, so 10 passes and 10.5 is rejected.
                    If Convert.ToDouble(txtTu_diem.Text) < 0 Or Convert.ToDouble(txtTu_diem.Text) > 10 Then
                        Thongbao("Bạn phải nhập Điểm TBCHT > 0 và < 10 !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                        txtTu_diem.Focus()
                        Return False
                    End If
                End If
            End If
            If txtDen_diem.Text.Length > 0 Then
                If Not IsNumeric(txtDen_diem.Text.Trim) Then
                    Thongbao("Bạn phải nhập Điểm TBCHT cần lọc ", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                    txtDen_diem.Focus()
                    Return False
                Else
                    If Convert.ToDouble(txtDen_diem.Text) < 0 Or Convert.ToDouble(txtDen_diem.Text) > 10 Then
                        Thongbao("Bạn phải nhập Điểm TBCHT > 0 và < 10 !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                        txtDen_diem.Focus()
                        Return False
                    End If
                End If
            End If
            If Convert.ToDouble(txtTu_diem.Text) > Convert.ToDouble(txtDen_diem.Text) Then
                Thongbao("Bạn phải nhập Từ điểm phải nhỏ hơn Đến điểm", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If
        End If
        Return True
    End Function


    ''' <summary>
    ''' Loads the student list for the chosen node; when ID_lop_list is Nothing, the previous lists
    ''' and student table are kept, and cmdAdd_Click goes on using them.
    ''' </summary>
    Private Sub TreeViewLop1_TreeNodeSelected_() Handles TreeViewLop1.TreeNodeSelected_
        Try
            If TreeViewLop1.ID_lop_list Is Nothing = False Then
                dsID_lop = TreeViewLop1.ID_lop_list
                dsID_dt = TreeViewLop1.ID_dt_list
                Dim clsSV As New ESS.BLL.BLL.DanhSachSinhVien_BLL(dsID_lop, False)
                Me.mdtDanhSachSinhVien = clsSV.Danh_sach_sinh_vien()
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking fills the default range 7.5 to 10; unticking empties both boxes, which cmdAdd_Click
    ''' then reads as 0.
    ''' </summary>
    Private Sub ckLoc_theo_DTBCHT_CheckedChanged(sender As Object, e As EventArgs) Handles ckLoc_theo_DTBCHT.CheckedChanged
        If ckLoc_theo_DTBCHT.Checked = True Then
            txtTu_diem.BackColor = Color.Khaki
            txtDen_diem.BackColor = Color.Khaki
            txtTu_diem.Text = "7.5"
            txtDen_diem.Text = "10"
        Else
            txtTu_diem.Text = ""
            txtDen_diem.Text = ""
            txtDen_diem.BackColor = Color.White
            txtTu_diem.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Collects the ticked rows of the grid's view, hands them to frmESS_ChonLoaiHB, and after that
    ''' dialog closes rebuilds the grid so Loai_hoc_bong shows what was stored. Any failure, such as
    ''' no grid data or a non-numeric semester, is swallowed.
    ''' </summary>
    Private Sub btnCapNhatTT_Click(sender As Object, e As EventArgs) Handles btnCapNhatTT.Click
        Try
            Dim listHocBong As New List(Of ESS.Entity.HocBongSinhVien)
            Dim dataView As DataView = grvDanhSach.DataSource
            For i As Integer = 0 To dataView.Count - 1
                ' Walks the view, not the table, so only rows that passed the build's filter are
                ' considered.
                If dataView(i)("Du_dieu_kien") = True Then
                    Dim hocbong As New ESS.Entity.HocBongSinhVien
                    hocbong.ID_sv = dataView(i)("ID_sv")
                    hocbong.TBCHT = dataView(i)("TBCHT")
                    hocbong.TBC_RL = dataView(i)("TBC_RL")
                    hocbong.Xep_loai = dataView(i)("Xep_loai")
                    hocbong.Xep_loai_RL = dataView(i)("Xep_loai_RL")
                    ' The semester is parsed from the combo text, so its entries must read as
                    ' integers.
                    hocbong.Hoc_ky = Integer.Parse(cmbHoc_ky.Text)
                    hocbong.Nam_hoc = cmbNam_hoc.Text
                    listHocBong.Add(hocbong)
                End If
            Next
            Dim form As New frmESS_ChonLoaiHB(Integer.Parse(cmbHoc_ky.Text), cmbNam_hoc.Text, listHocBong)
            form.ShowDialog()
            form.Dispose()
            ' Reuses the build handler to reload the grid; it validates the inputs again first.
            cmdAdd_Click(sender, e)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnGanSoTien_Click(sender As Object, e As EventArgs) Handles btnGanSoTien.Click
        Dim FormDanhSachHB As New frmESS_DanhSachHB()
        FormDanhSachHB.ShowDialog()
        FormDanhSachHB.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes every stored award of each ticked student for the selected term, then rebuilds the
    ''' grid.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If DialogResult.No = MessageBox.Show("Sinh viên sẽ được xóa khỏi danh sách nhận học bổng . Tiếp tục ? ", "Thông báo", MessageBoxButtons.YesNo, MessageBoxIcon.Question) Then
            Return
        End If
        Dim dataView As DataView = grvDanhSach.DataSource
        ' No build has bound a view yet, so there is nothing to delete.
        If dataView Is Nothing Then Return
        For i As Integer = 0 To dataView.Count - 1


            If dataView(i)("Du_dieu_kien") = True Then
                Dim ID_sv As Integer = CInt(dataView(i)("ID_sv"))
                Dim hoc_ky As Integer = Integer.Parse(cmbHoc_ky.Text)
                Dim nam_hoc As String = cmbNam_hoc.Text
                ' Removes all rows for the student, semester and year, whatever award type they
                ' hold.
                Dim sqlstr As String = "DELETE FROM STU_Hoc_bong WHERE ID_sv = " & ID_sv & " AND Hoc_ky = " & hoc_ky _
                                    & " AND Nam_hoc = '" & nam_hoc.Replace("'", "''") & "'"
                UDB.Execute(sqlstr)
            End If
        Next
        cmdAdd_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Lists every award of the chosen term from STU_LoadDSHocBong, sorted by faculty name, course
    ''' and class, and prints it.
    ''' </summary>
    Private Sub btnTongHopToanTruong_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTongHopToanTruong.ItemClick
        Dim dtDanhSachHB_All As DataTable
        Dim hocky As Integer = Integer.Parse(cmbHoc_ky.Text)
        Dim namhoc As String = cmbNam_hoc.Text
        Dim parameter As SqlParameter() = {New SqlParameter("@hocKy", hocky), New SqlParameter("@namHoc", namhoc)}
        dtDanhSachHB_All = UDB.SelectTableSP("STU_LoadDSHocBong", parameter)
        Dim dv As DataView = dtDanhSachHB_All.DefaultView
        dv.Sort = "Ten_khoa , Khoa_hoc , Ten_lop"
        Dim tieuDe As String = "(Học kỳ " & cmbHoc_ky.Text & ", Năm học " & cmbNam_hoc.Text & ")"
        GetReportHeader()
        Dim Report As New STU_DanhSachHocBongToanTruong(dv, tieuDe)
        Report.Name = "STU_DanhSachHocBongToanTruong"
        PrintXtraReport_v2(Report)
    End Sub

    Private Sub btnTongHopTheoLop_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTongHopTheoLop.ItemClick

    End Sub

    ''' <summary>
    ''' Per-faculty figures for the tree's system and course: for each faculty with classes there,
    ''' it counts students on roll and the term's awards by level, and derives a percentage.
    ''' </summary>
    Private Sub btnTongHopPhanTram_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTongHopPhanTram.ItemClick
        Dim hocky As Integer = Integer.Parse(cmbHoc_ky.Text)
        Dim namhoc As String = cmbNam_hoc.Text
        Dim parameter As SqlParameter() = {New SqlParameter("@hocKy", hocky), New SqlParameter("@namHoc", namhoc)}
        Dim dtDanhSachHB_All As DataTable = UDB.SelectTableSP("STU_LoadDSHocBong", parameter)
        Dim dv As DataView = dtDanhSachHB_All.DefaultView
        ' Falls back to 0 if reading the tree property throws.
        Dim ID_he As Integer = 0
        Try
            ID_he = TreeViewLop1.ID_he
        Catch ex As Exception

        End Try
        Dim Khoa_hoc As Integer = 0
        Try
            Khoa_hoc = TreeViewLop1.Khoa_hoc
        Catch ex As Exception

        End Try
        dv.RowFilter = "ID_he = " & ID_he
        ' Faculties with at least one class in the chosen system and course, plus the system name
        ' used in the title.
        Dim dt As DataTable = UDB.SelectTable("SELECT DISTINCT k .ID_khoa, k.Ten_khoa , h.Ten_he FROM  STU_Khoa k JOIN STU_Lop l ON l.ID_khoa = k.ID_khoa AND l.ID_he = " & ID_he & " AND l.Khoa_hoc = " & Khoa_hoc & " JOIN  STU_He h ON l.ID_he = h.ID_he")
        dt.Columns.Add("So_luong", GetType(Integer))
        dt.Columns.Add("XS", GetType(Integer))
        dt.Columns.Add("Gioi", GetType(Integer))
        dt.Columns.Add("Kha", GetType(Integer))
        dt.Columns.Add("Tong", GetType(Integer))
        dt.Columns.Add("Ty_le", GetType(Double))

        For i As Integer = 0 To dt.Rows.Count - 1

            Dim ID_khoa As Integer = dt.Rows(i)("ID_Khoa")

            dv.RowFilter = "ID_khoa = " & ID_khoa & " AND ID_he = " & ID_he & " AND Khoa_hoc = " & Khoa_hoc
            ' Students on roll: the class has ra_truong 0 and the list entry has Trang_thai 0.
            Dim So_luong As Integer = UDB.SelectTable("SELECT COUNT(ds.ID_sv) FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop AND l.ID_khoa = " & ID_khoa _
                                                      & " AND l.ID_he = " & ID_he & " AND l.Khoa_hoc = " & Khoa_hoc & " AND l.ra_truong = 0 AND ds.Trang_thai = 0").Rows(0)(0)
            dt.Rows(i)("So_luong") = So_luong

            Dim XS As Integer = 0
            Dim Gioi As Integer = 0
            Dim Kha As Integer = 0
            For j As Integer = 0 To dv.Count - 1
                ' ID_kkht values pair up: 1 or 4 count as Kha, 2 or 5 as Gioi, 3 or 6 as XS. Any
                ' other value is counted nowhere, so Tong can be lower than the view's row count.
                Dim loai_hb As Integer = CInt(dv(j)("ID_kkht"))
                If loai_hb = 1 Or loai_hb = 4 Then
                    Kha += 1
                End If
                If loai_hb = 2 Or loai_hb = 5 Then
                    Gioi += 1
                End If
                If loai_hb = 3 Or loai_hb = 6 Then
                    XS += 1
                End If
            Next
            dt.Rows(i)("XS") = XS
            dt.Rows(i)("Gioi") = Gioi
            dt.Rows(i)("Kha") = Kha
            dt.Rows(i)("Tong") = XS + Gioi + Kha
            ' VB's / gives a Double even for Integers. For example, 7 awards among 120 students
            ' gives 0.058333, rounded to 0.0583 and stored as 5.83.
            If XS + Gioi + Kha > 0 Then
                dt.Rows(i)("Ty_le") = Math.Round(((XS + Gioi + Kha) / So_luong), 4, MidpointRounding.AwayFromZero) * 100
            Else
                dt.Rows(i)("Ty_le") = 0
            End If

        Next
        Dim dv_dt As DataView = dt.DefaultView
        dv_dt.Sort = "Ten_khoa"
        Dim tieuDe As String = "(Học kỳ " & cmbHoc_ky.Text & ", Năm học " & cmbNam_hoc.Text & ")"
        GetReportHeader()
        Dim ten_he As String = "BẢNG TỔNG HỢP HỌC BỔNG KHUYẾN KHÍCH HỌC TẬP"
        Try
            ' If no faculty matched, Rows(0) throws and the title keeps only its first line.
            ten_he = ten_he & vbNewLine & " HỆ " & dt.Rows(0)("Ten_he").ToString.ToUpper & " , KHÓA " & TreeViewLop1.Khoa_hoc
        Catch ex As Exception

        End Try
        Dim Report As New STU_ThongKeHocBongToanTruong(dv_dt, ten_he, tieuDe)
        PrintXtraReport_v2(Report)
    End Sub

    ''' <summary>
    ''' Same counting as btnTongHopPhanTram_ItemClick, but over every faculty in STU_Khoa and every
    ''' system and course. A faculty with no awards gets Ty_le 0 through the else branch, which also
    ''' avoids 0 divided by 0 when it has no students.
    ''' </summary>
    Private Sub btnTonghop_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTonghop.ItemClick
        Dim hocky As Integer = Integer.Parse(cmbHoc_ky.Text)
        Dim namhoc As String = cmbNam_hoc.Text
        Dim parameter As SqlParameter() = {New SqlParameter("@hocKy", hocky), New SqlParameter("@namHoc", namhoc)}
        Dim dtDanhSachHB_All As DataTable = UDB.SelectTableSP("STU_LoadDSHocBong", parameter)
        Dim dv As DataView = dtDanhSachHB_All.DefaultView
        Dim dt As DataTable = UDB.SelectTable("SELECT DISTINCT k .ID_khoa, k.Ten_khoa  FROM  STU_Khoa k ")
        dt.Columns.Add("So_luong", GetType(Integer))
        dt.Columns.Add("XS", GetType(Integer))
        dt.Columns.Add("Gioi", GetType(Integer))
        dt.Columns.Add("Kha", GetType(Integer))
        dt.Columns.Add("Tong", GetType(Integer))
        dt.Columns.Add("Ty_le", GetType(Double))

        For i As Integer = 0 To dt.Rows.Count - 1

            Dim ID_khoa As Integer = dt.Rows(i)("ID_Khoa")

            ' Filters only by faculty, so awards from all systems and courses are summed.
            dv.RowFilter = "ID_khoa = " & ID_khoa
            Dim So_luong As Integer = UDB.SelectTable("SELECT COUNT(ds.ID_sv) FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop AND l.ID_khoa = " & ID_khoa _
                                                      & " AND l.ra_truong = 0 AND ds.Trang_thai = 0").Rows(0)(0)
            dt.Rows(i)("So_luong") = So_luong

            Dim XS As Integer = 0
            Dim Gioi As Integer = 0
            Dim Kha As Integer = 0
            For j As Integer = 0 To dv.Count - 1
                Dim loai_hb As Integer = CInt(dv(j)("ID_kkht"))
                If loai_hb = 1 Or loai_hb = 4 Then
                    Kha += 1
                End If
                If loai_hb = 2 Or loai_hb = 5 Then
                    Gioi += 1
                End If
                If loai_hb = 3 Or loai_hb = 6 Then
                    XS += 1
                End If
            Next
            dt.Rows(i)("XS") = XS
            dt.Rows(i)("Gioi") = Gioi
            dt.Rows(i)("Kha") = Kha
            dt.Rows(i)("Tong") = XS + Gioi + Kha
            If XS + Gioi + Kha > 0 Then
                dt.Rows(i)("Ty_le") = Math.Round(((XS + Gioi + Kha) / So_luong), 4, MidpointRounding.AwayFromZero) * 100
            Else
                dt.Rows(i)("Ty_le") = 0
            End If

        Next
        Dim dv_dt As DataView = dt.DefaultView
        dv_dt.Sort = "Ten_khoa"
        Dim tieuDe As String = "(Học kỳ " & cmbHoc_ky.Text & ", Năm học " & cmbNam_hoc.Text & ")"
        GetReportHeader()
        Dim ten_he As String = "BẢNG TỔNG HỢP HỌC BỔNG KHUYẾN KHÍCH HỌC TẬP"
        Dim Report As New STU_ThongKeHocBongToanTruong(dv_dt, ten_he, tieuDe)
        PrintXtraReport_v2(Report)
    End Sub

    Private Sub cmdPrintList_Click(sender As Object, e As EventArgs) Handles cmdPrintList.Click

    End Sub

    ''' <summary>
    ''' Thống kê theo khối , khóa.
    ''' </summary>
    Private Sub btnTongHopKhoa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTongHopKhoa.ItemClick
        ' Builds one row per faculty for the chosen year, with counts per semester and level from
        ' xuLyHocBong, then prints the table.
        Try
            'xu ly lay du lieu 
            Dim Report As rptHocBongKhenThuong
            Dim table As DataTable = UDB.SelectTableSP("STU_LoadDSHocBong_ByNam", New SqlParameter("@namHoc", cmbNam_hoc.Text))
            Dim dtResult As New DataTable
            ' Column names encode the filter that xuLyHocBong applies: HK, semester digit,
            ' underscore, level digit. HK2_3 counts semester 2 rows with ID_kkht 3 or 6, so
            ' renaming these columns changes what is counted.
            dtResult.Columns.Add("Ten_khoa", GetType(String))
            dtResult.Columns.Add("HK1_1", GetType(Integer))
            dtResult.Columns.Add("HK1_2", GetType(Integer))
            dtResult.Columns.Add("HK1_3", GetType(Integer))
            dtResult.Columns.Add("HK2_1", GetType(Integer))
            dtResult.Columns.Add("HK2_2", GetType(Integer))
            dtResult.Columns.Add("HK2_3", GetType(Integer))
            dtResult.Columns.Add("SL_Gioi", GetType(Integer))
            dtResult.Columns.Add("SL_Kha", GetType(Integer))
            dtResult.Columns.Add("Sl_XS", GetType(Integer))
            ' Clone copies only the schema, and the table has no rows yet, so the columns are
            ' unchanged.
            dtResult = dtResult.Clone
            Dim dv As DataView = table.DefaultView

            ' Distinct faculty IDs in the year's award list, so a faculty without awards gets no
            ' row.
            Dim dtKhoa As DataTable = dv.ToTable(True, "ID_khoa")

            For Each dr As DataRow In dtKhoa.Rows
                Dim id_khoa As Integer = dr("ID_khoa")
                dv.RowFilter = "ID_khoa = " & id_khoa
                If dv.Count > 0 Then
                    Dim dtTemp = dv.ToTable
                    Dim drResult As DataRow = dtResult.NewRow()
                    ' The returned row belongs to a copy of dtResult, and a DataRow can only be
                    ' added to the table that created it. Its values are therefore copied by
                    ' position into a new row of dtResult, which has the same column order.
                    Dim ketqua As DataRow = xuLyHocBong(dtTemp.Copy, dtResult.Copy())
                    ketqua("Ten_khoa") = dv(0)("Ten_khoa")
                    For i As Integer = 0 To (ketqua.ItemArray.Count - 1)
                        drResult(i) = ketqua(i)
                    Next
                    dtResult.Rows.Add(drResult)
                End If
            Next

            Report = New rptHocBongKhenThuong(dtResult.DefaultView, cmbNam_hoc.Text)
            Report.Name = "rptHocBongKhenThuong"
            PrintXtraReport_v2(Report)
        Catch ex As Exception
            ' ex.ToString shows the full exception text, including the stack trace.
            Thongbao(ex.ToString, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Counts one faculty's awards for the year into a row shaped like _result. Each HK column gets
    ''' a filtered view count, and the SL columns come from students who repeat in the list together
    ''' with their getDiem average.
    ''' </summary>
    Private Function xuLyHocBong(dt As DataTable, _result As DataTable) As DataRow
        Dim dv = dt.DefaultView
        Dim dtResult As New DataTable
        dtResult = _result.Copy()
        Try
            Dim drResult As DataRow = dtResult.NewRow
            For Each col As DataColumn In dtResult.Columns
                If col.ColumnName.Contains("HK") = True Then
                    ' Digit positions 2 and 4 are fixed, so semester and level must be single
                    ' digits; HK1_2 gives semester 1 and level 2, and filters ID_kkht 2 or 5.
                    Dim hk_str As Integer = col.ColumnName.Substring(2, 1)
                    Dim _kkht As Integer = col.ColumnName.Substring(4, 1)
                    dv.RowFilter = "Hoc_ky = " & hk_str & " AND (ID_kkht = " & _kkht & " OR ID_kkht = " & _kkht + 3 & ")"
                    drResult(col.ColumnName.ToString()) = dv.Count
                End If
            Next
            ' The rows are walked in ID_sv order, and a student is counted only on a row whose ID_sv
            ' equals the row just before it. A student with a single scholarship row in the year adds
            ' nothing to SL_Kha, SL_Gioi or SL_XS. A student with two rows is counted once per extra row.
            dv.Sort = "ID_sv , Hoc_ky"
            Dim ID_sv As Integer = 0
            Dim ID_kkht As Integer = 0
            Dim sl_Kha As Integer = 0
            Dim sl_Gioi As Integer = 0
            Dim sl_xs As Integer = 0
            ' dt.Select ignores the RowFilter the HK loop left on the view, so all of the
            ' faculty's rows are walked in the view's sort order.
            For Each dr As DataRow In dt.Select("", dv.Sort)
                If dr("ID_sv") <> ID_sv Then
                    ID_sv = dr("ID_sv")
                Else
                    Dim diemTK As Double = getDiem(ID_sv)
                    ' Bands: 7.5 up to but not including 8 is Kha, 8 up to 9 is Gioi, and 9 to 10
                    ' is XS. For example, 8.17 adds to sl_Gioi, while a getDiem result of 0 adds
                    ' to none. And does not short-circuit, so one counted row runs the stored
                    ' procedure seven times.
                    If getDiem(ID_sv) >= 7.5 And getDiem(ID_sv) < 8 Then
                        sl_Kha = sl_Kha + 1
                    End If
                    If getDiem(ID_sv) >= 8 And getDiem(ID_sv) < 9 Then
                        sl_Gioi = sl_Gioi + 1
                    End If
                    If getDiem(ID_sv) >= 9 And getDiem(ID_sv) <= 10 Then
                        sl_xs = sl_xs + 1
                    End If
                End If
            Next
            drResult("SL_Kha") = sl_Kha
            drResult("SL_Gioi") = sl_Gioi
            drResult("SL_XS") = sl_xs
            Return drResult

        Catch ex As Exception
            ' On failure returns a blank row of the copy, so every count is DBNull and only
            ' Ten_khoa is filled in by the caller.
            Return dtResult.NewRow()
        End Try

    End Function

    ''' <summary>
    ''' Year average for one student from Mark_Diem_TBC_ByNam: Tong_diem divided by So_hoc_trinh of
    ''' the first returned row, rounded to 2 decimals. Empty or non-positive values, no rows, or any
    ''' exception give 0. For example, 245 over 30 gives 8.1666..., returned as 8.17.
    ''' </summary>
    Public Function getDiem(ID_sv As Integer) As Double
        Try
            Dim parameter As SqlParameter() = {New SqlParameter("@Nam_hoc", cmbNam_hoc.Text) _
                                                , New SqlParameter("@ID_sv", ID_sv)}
            Dim dt As DataTable = UDB.SelectTableSP("Mark_Diem_TBC_ByNam", parameter)
            Dim tong_diem As Double = 0
            Dim tong_hoc_trinh As Integer = 0
            Dim so_hoc_trinh As Double
            If dt.Rows(0)("Tong_diem").ToString <> "" Then
                tong_diem = dt.Rows(0)("Tong_diem")
                If tong_diem > 0 Then
                    If dt.Rows(0)("So_hoc_trinh").ToString <> "" Then
                        so_hoc_trinh = dt.Rows(0)("So_hoc_trinh")
                        Return IIf(so_hoc_trinh > 0, Math.Round(tong_diem / so_hoc_trinh, 2), 0)
                    Else
                        Return 0
                    End If
                Else
                    Return 0
                End If


            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

End Class
