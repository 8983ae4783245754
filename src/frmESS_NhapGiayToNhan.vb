' Lets a user pick classes in a tree, list their students, and for the focused student move
' documents between a missing-documents grid and a submitted-documents grid, then print either
' list as a report. Selecting a tree node fills dtSV and dsID_lop, and changing the student
' selection reloads both document grids through LoadGiayToThieu and LoadHoSoNop. Save and Delete
' call the same pair of loaders afterwards, so the grids show the records just written. Both print
' handlers read dtSV and dsID_lop, so a tree selection must come first. Each print handler adds
' Ten_he, Khoa_hoc and Chuyen_nganh to every student row with one query per row, then has
' InitDetailsBasedOnXRLabel draw the detail band as positioned labels.
Imports DevExpress.XtraReports.UI

Public Class frmESS_NhapGiayToNhan
    ''' <summary>
    ''' Student rows of the classes chosen in the tree. It is bound to the student grid and passed
    ''' to the BLL by both print handlers, so it stays Nothing until a node is selected.
    ''' </summary>
    Dim dtSV As DataTable
    ''' <summary>
    ''' Class list taken from the tree on selection; both print handlers build their HoSoNop_BLL
    ''' from it.
    ''' </summary>
    Dim dsID_lop As String
    ''' <summary>
    ''' Becomes True only at the end of form load. The selection handlers exit while it is False, so
    ''' grid events raised during loading fetch no documents.
    ''' </summary>
    Dim Loader As Boolean = False
    Private Sub frmESS_GiayToNhan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        trvLop.Load_TreeView()
        SetQuyenTruyCap(cmdSave, Nothing, Nothing, cmdDelete)


        ' Set last, so that only selection changes made after loading reload the document grids.
        Loader = True

    End Sub
    Private Sub frmESS_GiayToNhan_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim gBrush As Brush
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        ' Angle 90 blends from gBgColor1 at the top to gBgColor2 at the bottom across the whole
        ' form. A new brush is made on every repaint, which is why it is disposed right after
        ' filling.
        gBrush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(gBrush, 0, 0, Me.Width, Me.Height)
        gBrush.Dispose()
    End Sub
    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        ' A node with no class list leaves the current student list and dtSV unchanged.
        If Not trvLop.ID_lop_list Is Nothing Then
            dsID_lop = trvLop.ID_lop_list
            Dim oBLL As New ESS.BLL.BLL.DanhSachSinhVien_BLL(dsID_lop, False)
            dtSV = oBLL.Danh_sach_sinh_vien()
            ' The view allows edits but no added or deleted rows, so the grid can only change
            ' values of the loaded students.
            dtSV.DefaultView.AllowDelete = False
            dtSV.DefaultView.AllowEdit = True
            dtSV.DefaultView.AllowNew = False
            grcDanhSach.DataSource = dtSV.DefaultView
            grvDanhSach.ViewCaption = "DANH SÁCH SINH VIÊN, TỔNG SỐ SINH VIÊN: " & dtSV.Rows.Count
        End If
    End Sub
    ''' <summary>
    ''' Records every checked missing document for the focused student, the one whose documents
    ''' are listed.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try

            ' Both a selected student and a selected row in the missing grid are required. The
            ' loop below still reads the Chon flag of every row in the view, not only the selected
            ' rows.
            If grvDanhSach.GetSelectedRows.Length = 0 Then
                Return
            End If


            If grvGiayToThieu.GetSelectedRows.Length = 0 Then
                Return
            End If
            Dim dvGiayToThieu As New DataView
            dvGiayToThieu = grvGiayToThieu.DataSource
            Dim oBLL As New ESS.BLL.BLL.HoSoNop_BLL
            ' Every inserted record goes to the focused student, read once before the loop.
            Dim intID_sv As Integer = CInt(grvDanhSach.GetFocusedRowCellValue("ID_sv"))
            Dim IsThanhCong As Boolean = False
            For i As Integer = 0 To dvGiayToThieu.Count - 1
                If dvGiayToThieu(i)("Chon") Then
                    Dim ohosonop As New ESS.Entity.Entity.HoSoNop
                    ohosonop.ID_sv = intID_sv
                    ohosonop.ID_giay_to = CInt(dvGiayToThieu(i)("ID_giay_to").ToString())
                    ' Pairs already stored are skipped, so saving twice adds no duplicate records.
                    ' IsThanhCong turns True only when at least one insert runs, so checking only
                    ' documents already recorded ends with the prompt message instead of the
                    ' success one.
                    If oBLL.CheckExist_svHoSoNop(ohosonop.ID_sv, ohosonop.ID_giay_to) = False Then
                        oBLL.Insert_HoSoNop(ohosonop)
                        IsThanhCong = True
                    End If

                End If
            Next
            If IsThanhCong Then
                Thongbao("Bạn đã nộp thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                ' Both grids are reloaded for the same focused student so they reflect the
                ' inserts.
                grcGiayToThieu.DataSource = LoadGiayToThieu()

                grcGiayToNop.DataSource = LoadHoSoNop()
            Else
                Thongbao("Bạn hãy chọn giấy tờ cần nộp!", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            End If

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub
    Private Sub PrintNop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintNop.Click
        Try
            ' dsID_lop and dtSV come from the last tree selection; before any selection both are
            ' Nothing when they reach the BLL.
            Dim oBLL As New ESS.BLL.BLL.HoSoNop_BLL(dsID_lop)
            Dim rpt As rpt_GiayToDaNop
            Dim dtSinhVienDaNop As DataTable = oBLL.Load_DSSV_HoSoNop(dtSV)
            ' These three columns are filled per student below from a join of the student's class
            ' with the Ten_he and Chuyen_nganh tables.
            dtSinhVienDaNop.Columns.Add("Ten_he")
            dtSinhVienDaNop.Columns.Add("Khoa_hoc")
            dtSinhVienDaNop.Columns.Add("Chuyen_nganh")
            If dtSinhVienDaNop.Rows.Count = 0 Then
                Return
            End If

            Me.Cursor = Cursors.WaitCursor
            For i As Integer = 0 To dtSinhVienDaNop.Rows.Count - 1
                Dim StrSQL As String = ""
                ' One query runs per student row, and CInt turns the ID into an integer before it
                ' is joined into the text.
                StrSQL = "SELECT C.Ten_he,D.Chuyen_nganh,B.Khoa_hoc " & _
            "FROM STU_DanhSach A " & _
            " INNER JOIN STU_Lop B ON A.ID_lop = B.ID_lop " & _
            " INNER JOIN STU_He C ON C.ID_he = B.ID_he " & _
            " INNER JOIN STU_ChuyenNganh D ON B.ID_chuyen_nganh = D.ID_chuyen_nganh " & _
            " WHERE ID_sv = " & CInt(dtSinhVienDaNop.Rows(i)("ID_sv")).ToString()
                Dim dtTable As New DataTable
                Dim dmBll As New ESS.BLL.BLL.DanhMuc_BLL
                dtTable = dmBll.DanhMuc_Load(StrSQL)
                ' If the join yields no row for an ID, Rows(0) throws and the Catch resets the
                ' cursor and shows the message.
                dtSinhVienDaNop.Rows(i)("Ten_he") = dtTable.Rows(0)("Ten_he")
                dtSinhVienDaNop.Rows(i)("Chuyen_nganh") = dtTable.Rows(0)("Chuyen_nganh")
                dtSinhVienDaNop.Rows(i)("Khoa_hoc") = dtTable.Rows(0)("Khoa_hoc")
            Next

            ' The table goes to the report constructor, and its default view goes to
            ' InitDetailsBasedOnXRLabel, which adds the label grid to the detail band before the
            ' preview opens.
            rpt = New rpt_GiayToDaNop(dtSinhVienDaNop)
            InitDetailsBasedOnXRLabel(rpt, dtSinhVienDaNop.DefaultView)

            rpt.ShowPreview()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub
    ''' <summary>
    ''' Draws the detail band as a table of absolutely positioned labels. There is one Ten_giay_to
    ''' label per view row, and for each run of consecutive rows sharing Ma_sv there is one
    ''' row-number, Ma_sv, Ho_ten and Ngay_sinh label whose height spans that run. The view needs at
    ''' least one row, because dv(0) is read before the loop. Rows of one student must be adjacent,
    ''' since a repeated Ma_sv that is not next to its earlier rows starts a new group.
    ''' </summary>
    Public Sub InitDetailsBasedOnXRLabel(ByVal rep As DevExpress.XtraReports.UI.XtraReport, _
                                              ByVal dv As DataView)


        ' One entry per document row. This count drives the document labels, while tblPhieuIn gets
        ' one row per student group.
        Dim SoBienLai As Integer = dv.Count

        Dim tblPhieuIn As New DataTable

        tblPhieuIn.Columns.Add("Ma_sv", GetType(String))
        tblPhieuIn.Columns.Add("Ho_ten", GetType(String))
        tblPhieuIn.Columns.Add("Ngay_sinh", GetType(String))
        tblPhieuIn.Columns.Add("SL", GetType(Integer))
        tblPhieuIn.Columns.Add("STT", GetType(String))
        ' ngTmp2 counts the extra rows of the current group, j is the index of that group's row in
        ' tblPhieuIn, and StrComp holds its Ma_sv.
        Dim ngTmp2 As Integer = 0
        Dim StrComp As String = dv(0)("Ma_sv").ToString()
        Dim j As Integer = 0
        For i As Integer = 0 To SoBienLai - 1
            If i = 0 Then
                Dim dr As DataRow = tblPhieuIn.NewRow()
                dr("Ma_sv") = dv(0)("Ma_sv").ToString
                dr("Ho_ten") = dv(0)("Ho_ten").ToString
                dr("Ngay_sinh") = Format(dv(i)("Ngay_sinh"), "dd/MM/yyyy")
                dr("SL") = 1
                tblPhieuIn.Rows.Add(dr)
                ngTmp2 = 0
            Else
                ' Example: Ma_sv values A, A, A, B give tblPhieuIn rows A with SL 3 and B with SL
                ' 1. On the third A, ngTmp2 reaches 2 and SL is set to 2 + 1 = 3.
                If StrComp <> dv(i)("Ma_sv").ToString Then
                    Dim drAdd As DataRow = tblPhieuIn.NewRow()
                    drAdd("Ma_sv") = dv(i)("Ma_sv").ToString
                    drAdd("Ho_ten") = dv(i)("Ho_ten").ToString
                    drAdd("Ngay_sinh") = Format(dv(i)("Ngay_sinh"), "dd/MM/yyyy")
                    drAdd("SL") = 1
                    StrComp = dv(i)("Ma_sv").ToString
                    tblPhieuIn.Rows.Add(drAdd)
                    ngTmp2 = 0
                    j = j + 1
                Else
                    ngTmp2 = ngTmp2 + 1
                    tblPhieuIn.Rows(j)("SL") = ngTmp2 + 1
                End If
            End If


        Next
        ' Document labels fill the right-hand column at x 480 with width 300, stacked 25 units
        ' apart in view order, so row i sits at y 25*i. The i = 0 branch yields the same values as
        ' the general one.
        For i As Integer = 0 To SoBienLai - 1
            Dim ngXrLabel10 As New DevExpress.XtraReports.UI.XRLabel
            If i = 0 Then
                ngXrLabel10.Location = New Drawing.Point(480, 0)
                ngXrLabel10.Size = New System.Drawing.Size(300, 25)
                ngXrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            Else
                ngXrLabel10.Location = New Drawing.Point(480, (25 * (i)))
                ngXrLabel10.Size = New System.Drawing.Size(300, 25)
                ngXrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            End If
            ngXrLabel10.Text = dv(i)("Ten_giay_to").ToString()
            ngXrLabel10.Borders = (DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right)
            rep.Bands(DevExpress.XtraReports.UI.BandKind.Detail).Controls.Add(ngXrLabel10)
        Next
        ''TaoXrLabel
        Dim ng1 As Integer = 0
        Dim ng2 As Integer = 0
        Dim ng3 As Integer = 0
        Dim ng4 As Integer = 0
        ' Group labels fill four left columns at x 0, 35, 170 and 360 with widths 35, 135, 190 and
        ' 120. Each column ends where the next starts, and the last meets the document column at
        ' 480. Each group is 25*SL high, and ng1 to ng4 carry each column's running y. With SL 2
        ' then 1, the first group spans y 0 to 50 beside document rows 0 and 1, and the second
        ' starts at 50 beside row 2.
        For i As Integer = 0 To tblPhieuIn.Rows.Count - 1
            ' STT stores the zero-based group index, and the label shows that index plus one.
            tblPhieuIn.Rows(i)("STT") = i
            Dim ngXrLabel5 As New DevExpress.XtraReports.UI.XRLabel
            If i = 0 Then
                ngXrLabel5.Location = New Drawing.Point(0, 0)
                ngXrLabel5.Size = New System.Drawing.Size(35, 25 * tblPhieuIn.Rows(0)("SL"))
                ngXrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng4 = tblPhieuIn.Rows(0)("SL") * 25
            Else
                ngXrLabel5.Location = New Drawing.Point(0, ng4)
                ngXrLabel5.Size = New System.Drawing.Size(35, 25 * tblPhieuIn.Rows(i)("SL"))
                ngXrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng4 = ng4 + 25 * tblPhieuIn.Rows(i)("SL")
            End If
            ngXrLabel5.Text = (tblPhieuIn.Rows(i)("STT") + 1).ToString
            ngXrLabel5.Borders = (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right)
            rep.Bands(DevExpress.XtraReports.UI.BandKind.Detail).Controls.Add(ngXrLabel5)

            '***********************
            Dim ngXrLabel1 As New DevExpress.XtraReports.UI.XRLabel
            If i = 0 Then
                ngXrLabel1.Location = New Drawing.Point(35, 0)
                ngXrLabel1.Size = New System.Drawing.Size(135, 25 * tblPhieuIn.Rows(0)("SL"))
                ngXrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng1 = tblPhieuIn.Rows(0)("SL") * 25
            Else
                ngXrLabel1.Location = New Drawing.Point(35, ng1)
                ngXrLabel1.Size = New System.Drawing.Size(135, 25 * tblPhieuIn.Rows(i)("SL"))
                ngXrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng1 = ng1 + 25 * tblPhieuIn.Rows(i)("SL")
            End If
            ngXrLabel1.Text = tblPhieuIn.Rows(i)("Ma_sv").ToString
            ngXrLabel1.Borders = (DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right)
            rep.Bands(DevExpress.XtraReports.UI.BandKind.Detail).Controls.Add(ngXrLabel1)
            Dim ngXrLabel2 As New DevExpress.XtraReports.UI.XRLabel
            If i = 0 Then
                ngXrLabel2.Location = New Drawing.Point(170, 0)
                ngXrLabel2.Size = New System.Drawing.Size(190, 25 * tblPhieuIn.Rows(0)("SL"))
                ngXrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng2 = tblPhieuIn.Rows(0)("SL") * 25
            Else
                ngXrLabel2.Location = New Drawing.Point(170, ng2)
                ngXrLabel2.Size = New System.Drawing.Size(190, 25 * tblPhieuIn.Rows(i)("SL"))
                ngXrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng2 = ng2 + 25 * tblPhieuIn.Rows(i)("SL")
            End If
            ngXrLabel2.Text = tblPhieuIn.Rows(i)("Ho_ten").ToString
            ngXrLabel2.Borders = (DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right)
            rep.Bands(DevExpress.XtraReports.UI.BandKind.Detail).Controls.Add(ngXrLabel2)

            '*******************
            Dim ngXrLabel6 As New DevExpress.XtraReports.UI.XRLabel
            If i = 0 Then
                ngXrLabel6.Location = New Drawing.Point(360, 0)
                ngXrLabel6.Size = New System.Drawing.Size(120, 25 * tblPhieuIn.Rows(0)("SL"))
                ngXrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng3 = tblPhieuIn.Rows(0)("SL") * 25
            Else
                ngXrLabel6.Location = New Drawing.Point(360, ng3)
                ngXrLabel6.Size = New System.Drawing.Size(120, 25 * tblPhieuIn.Rows(i)("SL"))
                ngXrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                ng3 = ng3 + 25 * tblPhieuIn.Rows(i)("SL")
            End If

            ngXrLabel6.Text = tblPhieuIn.Rows(i)("Ngay_sinh").ToString()
            ngXrLabel6.Borders = (DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right)
            rep.Bands(DevExpress.XtraReports.UI.BandKind.Detail).Controls.Add(ngXrLabel6)
            ''******************
        Next

    End Sub
    Private Sub cmdPrintThieu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintThieu.Click
        ' dtSV and the full document type list are both handed to the BLL, which returns the rows
        ' for this report.
        Dim oBLL As New ESS.BLL.BLL.HoSoNop_BLL(dsID_lop)
        Dim oLoaiGiayToBLL As New ESS.BLL.BLL.LoaiGiayTo_BLL
        Dim dtLoaiGiayTo As DataTable = oLoaiGiayToBLL.Loai_GiayTo()
        Dim dtSinhVienThieu As DataTable = oBLL.Load_DSSV_HoSoThieu(dtSV, dtLoaiGiayTo)

        ' Returns before adding columns or changing the cursor when the BLL yields no rows.
        If dtSinhVienThieu.Rows.Count = 0 Then Exit Sub
        dtSinhVienThieu.Columns.Add("Ten_he")
        dtSinhVienThieu.Columns.Add("Khoa_hoc")
        dtSinhVienThieu.Columns.Add("Chuyen_nganh")
        Me.Cursor = Cursors.WaitCursor

        For i As Integer = 0 To dtSinhVienThieu.Rows.Count - 1
            Dim StrSQL As String = ""
            StrSQL = "SELECT C.Ten_he,D.Chuyen_nganh,B.Khoa_hoc " & _
        "FROM STU_DanhSach A " & _
        " INNER JOIN STU_Lop B ON A.ID_lop = B.ID_lop " & _
        " INNER JOIN STU_He C ON C.ID_he = B.ID_he " & _
        " INNER JOIN STU_ChuyenNganh D ON B.ID_chuyen_nganh = D.ID_chuyen_nganh " & _
        " WHERE ID_sv = " & CInt(dtSinhVienThieu.Rows(i)("ID_sv")).ToString()
            Dim dtTable As New DataTable
            Dim dmBll As New ESS.BLL.BLL.DanhMuc_BLL
            dtTable = dmBll.DanhMuc_Load(StrSQL)
            ' A student with no match in the join keeps those three columns empty instead of
            ' stopping the report.
            If dtTable.Rows.Count = 0 Then Continue For
            dtSinhVienThieu.Rows(i)("Ten_he") = dtTable.Rows(0)("Ten_he")
            dtSinhVienThieu.Rows(i)("Chuyen_nganh") = dtTable.Rows(0)("Chuyen_nganh")
            dtSinhVienThieu.Rows(i)("Khoa_hoc") = dtTable.Rows(0)("Khoa_hoc")
        Next

        Dim rpt As New rpt_GiayToThieu(dtSinhVienThieu)
        InitDetailsBasedOnXRLabel(rpt, dtSinhVienThieu.DefaultView)

        rpt.ShowPreview()
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Removes every checked submitted document for the focused student.
    ''' </summary>
    Private Sub cmdDelte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            If grvDanhSach.GetSelectedRows.Length = 0 Then
                Return
            End If


            ' Both a selected student and a selected row in the submitted grid are required, yet
            ' the loop reads Chon on every row of the view.
            If grvGiayToNop.GetSelectedRows.Length = 0 Then
                Return
            End If
            Dim dvGiayToNop As New DataView
            dvGiayToNop = grvGiayToNop.DataSource
            Dim oBLL As New ESS.BLL.BLL.HoSoNop_BLL
            Dim intID_sv As Integer = 0
            intID_sv = CInt(grvDanhSach.GetFocusedRowCellValue("ID_sv"))
            Dim IsThanhCong As Boolean = False
            For i As Integer = 0 To dvGiayToNop.Count - 1
                ' There is no existence check here. Every checked row triggers a delete and counts
                ' as success, so checking any row ends with the success message.
                If dvGiayToNop(i)("Chon") Then
                    Dim ohosonop As New ESS.Entity.Entity.HoSoNop
                    ohosonop.ID_sv = intID_sv
                    ohosonop.ID_giay_to = CInt(dvGiayToNop(i)("ID_giay_to").ToString())
                    oBLL.Delete_HoSoNop(ohosonop.ID_sv, ohosonop.ID_giay_to)
                    IsThanhCong = True
                End If
            Next
            If IsThanhCong Then
                Thongbao("Bạn đã hủy thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                ' Both grids are reloaded so the removed documents are reflected in each list.
                grcGiayToThieu.DataSource = LoadGiayToThieu()

                grcGiayToNop.DataSource = LoadHoSoNop()
            Else
                Thongbao("Bạn hãy chọn giấy tờ để hủy!", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Chon on every row of the missing grid to the checkbox state, then rebinds the same view
    ''' so the grid shows the new values. An empty view exits early, and an unbound grid ends in the
    ''' Catch.
    ''' </summary>
    Private Sub optAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll.CheckedChanged
        Try
            Dim dvGiayTo As New DataView
            dvGiayTo = grvGiayToThieu.DataSource
            If dvGiayTo.Count <= 0 Then
                Exit Sub
            End If
            For i As Integer = 0 To dvGiayTo.Count - 1
                dvGiayTo(i)("Chon") = optAll.Checked
            Next
            grcGiayToThieu.DataSource = dvGiayTo
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Same as optAll_CheckedChanged, but for the submitted grid and its own checkbox.
    ''' </summary>
    Private Sub chkCheckAllNop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCheckAllNop.CheckedChanged
        Try
            Dim dvGiayTo As New DataView
            dvGiayTo = grvGiayToNop.DataSource
            If dvGiayTo.Count <= 0 Then
                Exit Sub
            End If
            For i As Integer = 0 To dvGiayTo.Count - 1
                dvGiayTo(i)("Chon") = chkCheckAllNop.Checked
            Next
            grcGiayToNop.DataSource = dvGiayTo
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Returns all document types sorted by ID_giay_to, the same order the two document grids use.
    ''' </summary>
    Private Function LoadGiayToNop() As DataView
        Dim oBll As New ESS.BLL.BLL.LoaiGiayTo_BLL
        Dim dv As New DataView
        dv = oBll.DanhSach_GiayTo().DefaultView
        dv.Sort = "ID_giay_to"
        Return dv
    End Function

    ''' <summary>
    ''' Same reload as grvDanhSach_SelectionChanged, gated by Loader, and any error is ignored.
    ''' </summary>
    Private Sub grdDanhSachSinhVien_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not Loader Then Exit Sub
            If grvDanhSach.GetSelectedRows.Length = 0 Then
                Exit Sub
            End If

            grcGiayToThieu.DataSource = LoadGiayToThieu()

            grcGiayToNop.DataSource = LoadHoSoNop()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the focused student's submitted records sorted by ID_giay_to. The BLL is built with
    ''' the global gobjUser.dsID_lop rather than the form's dsID_lop. If the student view is empty,
    ''' that empty view itself is returned, so the bound grid shows no rows.
    ''' </summary>
    Private Function LoadHoSoNop() As DataView
        Try
            Dim dv As New DataView
            dv = grvDanhSach.DataSource
            If dv.Count <= 0 Then
                Return dv
            End If

            Dim intID As Integer = CType(grvDanhSach.GetFocusedRowCellValue("ID_sv").ToString(), Integer)
            Dim oBLL As New ESS.BLL.BLL.HoSoNop_BLL(gobjUser.dsID_lop)
            Dim dvHoSoNop As DataView = oBLL.Load_HoSoNop(intID).DefaultView
            dvHoSoNop.Sort = "ID_giay_to"

            Return dvHoSoNop

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Returns the document types still missing for the focused student, sorted by ID_giay_to. The
    ''' empty case returns the empty student view, as LoadHoSoNop does.
    ''' </summary>
    Private Function LoadGiayToThieu() As DataView
        Try
            Dim dv As New DataView
            dv = grvDanhSach.DataSource
            If dv.Count <= 0 Then
                Return dv
            End If

            Dim intID As Integer = CType(grvDanhSach.GetFocusedRowCellValue("ID_sv").ToString(), Integer)
            Dim oBLL As New ESS.BLL.BLL.LoaiGiayTo_BLL
            Dim dvSinhVienNop As DataView = oBLL.Load_LoaiGiayTo_ConThieu(intID).DefaultView
            dvSinhVienNop.Sort = "ID_giay_to"

            Return dvSinhVienNop

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Function CheckInputData() As Boolean
        Dim objControl As Control = Nothing
        If Not ErrorProvider1 Is Nothing Then
            ErrorProvider1.Dispose()
        End If
        If Not objControl Is Nothing Then
            Beep()
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            CheckInputData = False
            objControl.Focus()
            Exit Function
        End If
        CheckInputData = True
    End Function

    ''' <summary>
    ''' Runs both loaders for the newly focused student once Loader is True. Exceptions are
    ''' swallowed, so a failed load leaves that grid bound to its earlier data.
    ''' </summary>
    Private Sub grvDanhSach_SelectionChanged(ByVal sender As System.Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grvDanhSach.SelectionChanged
        Try
            If Not Loader Then Exit Sub
            If grvDanhSach.GetSelectedRows.Length = 0 Then
                Exit Sub
            End If

            grcGiayToThieu.DataSource = LoadGiayToThieu()

            grcGiayToNop.DataSource = LoadHoSoNop()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnTongHop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTongHop.Click
        ' Opens as a modal dialog, and the form is disposed once the dialog closes.
        Dim frm As New frmESS_TongHopGiayTo
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the Ghi_chu_nop of every row in the submitted grid back to STU_HoSoNop, one UPDATE
    ''' per row whether or not the row changed. Nothing is shown on success.
    ''' </summary>
    Private Sub btnLuuGhiChu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLuuGhiChu.Click
        Try
            Dim dv As DataView = grvGiayToNop.DataSource
            Dim dmbll As New ESS.BLL.BLL.DanhMuc_BLL()
            If dv.Count > 0 Then
                For i As Integer = 0 To dv.Count - 1
                    ' Single quotes are doubled so a note such as it's is stored as typed, and the
                    ' N prefix keeps Unicode text. Both IDs pass through CInt before they are
                    ' joined into the statement.
                    dmbll.Execute("UPDATE STU_HoSoNop SET Ghi_chu_nop= N'" & dv(i)("Ghi_chu_nop").ToString().Replace("'", "''") & "' WHERE ID_sv= " & CInt(dv(i)("ID_sv")).ToString() & " AND ID_giay_to= " & CInt(dv(i)("ID_giay_to")).ToString() & "")
                Next

            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub
End Class
