' Builds one student's conduct-score report with one row per academic year in the class's intake
' span. Each row holds both semester scores, their average, a classification for each looked up
' from a rating table, and the year's discipline and commendation text. The constructor loads the
' rating bands and the student record, then fills the signature captions. It then builds the table
' with getDiemRL, binds the controls and copies the classification tallies to labels. getXepLoai
' needs mXepLoaiRenLuyen loaded first, and countXepLoai adds to the shared counters as each row is
' built.
Imports ESS.Machine

Public Class rptBangDiemRL
  Dim mID_lop As String = ""
  Dim mXepLoaiRenLuyen As New DataTable
  Dim mdtSinhVien As DataTable
  ''' <summary>
  ''' These counters are raised only by countXepLoai, twice per year row, and are never reset, so
  ''' building the table a second time would double them.
  ''' </summary>
  Dim mSL_SX As Integer = 0, mSL_Gioi As Integer = 0, mSL_Kha As Integer = 0, mSL_TBK As Integer = 0, mTB As Integer = 0, mYeu As Integer = 0, mKem As Integer = 0
  Sub New(ByVal ID_Sv As Integer, ByVal ID_lop As String)
    InitializeComponent()
    ' Must load before getDiemRL runs, because getXepLoai reads these bands for every score.
    mXepLoaiRenLuyen = UDB.SelectTable("select * from STU_XeploaiRenLuyen")
    ' Must be set before getDiemRL, which converts it with CLng to find the class's year span.
    Me.mID_lop = ID_lop
    mdtSinhVien = UDB.SelectTableSP("STU_LoadSV_ByID_sv", New SqlClient.SqlParameter("@ID_sv", ID_Sv))

    Dim tn As String
    ' Pads the day to two digits, so 5 becomes "05".
    tn = IIf(Date.Now.Day < 10, "0" & Date.Now.Day.ToString, Date.Now.Day.ToString)
    Dim th As String
    th = IIf(Date.Now.Month < 10, "0" & Date.Now.Month.ToString, Date.Now.Month.ToString)
    Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & tn & " tháng " & th & " năm " & Date.Now.Year
    Tieu_de_chuc_danh1.Text = gTieu_de_chuc_danh1
    Tieu_de_nguoi_ki1.Text = gTieu_de_nguoi_ki1
    ' The table must exist before Binding, which binds the score labels to Me.DataSource.
    Me.DataSource = getDiemRL(ID_Sv)
    Call Binding()

    'Count
    SL_XS.Text = mSL_SX
    Sl_Tot.Text = mSL_Gioi
    SL_Kha.Text = mSL_Kha
    SL_TBK.Text = mSL_TBK
    SL_TB.Text = mTB
    SL_Yeu.Text = mYeu
    SL_Kem.Text = mKem
  End Sub
  Private Sub Binding()
    Ho_ten.DataBindings.Add("Text", mdtSinhVien, "Ho_ten")
    Ngay_sinh.DataBindings.Add("Text", mdtSinhVien, "Ngay_sinh", "{0:dd/MM/yyyy}")
    Noi_sinh.DataBindings.Add("Text", mdtSinhVien, "Noi_sinh")
    Ten_lop.DataBindings.Add("Text", mdtSinhVien, "Ten_lop")
    Ma_sv.DataBindings.Add("Text", mdtSinhVien, "Ma_sv")
    Ten_he.DataBindings.Add("Text", mdtSinhVien, "Ten_he")
    Khoa_hoc.DataBindings.Add("Text", mdtSinhVien, "Khoa_hoc")
    Ten_nganh.DataBindings.Add("Text", mdtSinhVien, "Chuyen_nganh")

    Diem_HK1.DataBindings.Add("Text", Me.DataSource, "Diem_HK1")
    Diem_HK2.DataBindings.Add("Text", Me.DataSource, "Diem_HK2")
    Diem.DataBindings.Add("Text", Me.DataSource, "Diem")
    XL.DataBindings.Add("Text", Me.DataSource, "XL")
    XL_HK1.DataBindings.Add("Text", Me.DataSource, "XL_HK1")
    XL_HK2.DataBindings.Add("Text", Me.DataSource, "XL_HK2")
    Nam_hoc.DataBindings.Add("Text", Me.DataSource, "Nam_hoc")

    Ky_luat.DataBindings.Add("Text", Me.DataSource, "Khen_thuong_Ky_luat")
  End Sub
  ''' <summary>
  ''' Builds the year rows and updates the classification counters as a side effect.
  ''' </summary>
  Private Function getDiemRL(ByVal ID_sv As Integer) As DataTable
    Dim dt As New DataTable
    dt.Columns.Add("Nam_hoc", GetType(String))
    dt.Columns.Add("Diem_HK1", GetType(Double))
    dt.Columns.Add("Diem_HK2", GetType(Double))
    dt.Columns.Add("Diem", GetType(Double))
    dt.Columns.Add("XL_HK1", GetType(String))
    dt.Columns.Add("XL_HK2", GetType(String))
    dt.Columns.Add("XL", GetType(String))
    dt.Columns.Add("Khen_thuong_Ky_luat", GetType(String))

    ' Nien_khoa is read as two four-digit years at positions 0 and 5, so "2018-2022" gives 2018
    ' and 2022; shorter text makes Substring throw, and a missing class row makes Rows(0) throw.
    Dim tmp As String = UDB.SelectTable("Select Nien_khoa from stu_lop where ID_lop = " & CLng(mID_lop).ToString).Rows(0)(0)
    Dim namHoc_For As Integer = tmp.Substring(0, 4)
    Dim namHoc_To As Integer = tmp.Substring(5, 4)

    Dim dvKyLuat As DataView = getKyLuat(ID_sv).DefaultView
    Dim dvKhenThuong As DataView = getKhenThuong(ID_sv).DefaultView
    Dim diemRL As DataView
    Dim nht As String = ""

    Dim hientai As New List(Of String)

    ' The span "2018-2022" yields four years, 2018-2019 through 2021-2022.
    For nh = namHoc_For To namHoc_To - 1
      nht = nh.ToString + "-" + (nh + 1).ToString
      Dim dt_diem As DataTable = UDB.SelectTable("select * from MARK_DiemRenLuyen where ID_sv = " & ID_sv & " AND Nam_hoc = '" & nht & "' Order by Nam_hoc, Hoc_ky")
      diemRL = dt_diem.DefaultView
      Dim rowAdd As DataRow = dt.NewRow
      If dt_diem.Rows.Count > 0 Then
        Dim row As DataRow = dt_diem.Rows(0)
        If hientai.Contains(nht) = False Then
          hientai.Add(nht)
          With rowAdd
            .Item("Nam_hoc") = nht
            'Hoc ky 1
            diemRL.RowFilter = "Nam_hoc = '" & nht & "' AND Hoc_ky = 1"
            ' A missing semester counts as 0, which getXepLoai maps to the last rating band.
            .Item("Diem_HK1") = If(diemRL.Count > 0, diemRL(0).Item("Diem"), 0)
            .Item("XL_HK1") = getXepLoai(rowAdd!Diem_HK1)
            'HOC KY 2
            diemRL.RowFilter = "Nam_hoc = '" & nht & "' AND Hoc_ky = 2"
            .Item("Diem_HK2") = If(diemRL.Count > 0, diemRL(0).Item("Diem"), 0)
            .Item("XL_HK2") = getXepLoai(rowAdd!Diem_HK2)

            ' For example, 7.5 and 8.25 average to 7.875, which rounds to 7.88; a missing semester
            ' counts as 0, so 8 alone gives 4.
            .Item("Diem") = Math.Round((rowAdd.Item("Diem_HK1") + rowAdd.Item("Diem_HK2")) / 2, 2, MidpointRounding.AwayFromZero)
            .Item("XL") = getXepLoai(rowAdd!Diem)

            'ky luat , khen thuong
            Dim kl_kt As String = ""
            dvKyLuat.RowFilter = "Nam_hoc = '" & nht & "'"
            dvKhenThuong.RowFilter = "Nam_hoc = '" & nht & "'"

            'KY LUAT
            For Each dr As DataRow In dvKyLuat.ToTable.Copy.Rows
              kl_kt += IIf(kl_kt.Equals(""), dr!Noi_dung, vbCrLf & dr!Noi_dung)
            Next
            'KHEN THUONG
            For Each dr As DataRow In dvKhenThuong.ToTable.Copy.Rows
              kl_kt += IIf(kl_kt.Equals(""), dr!Noi_dung, vbCrLf & dr!Noi_dung)
            Next
            .Item("Khen_thuong_Ky_luat") = kl_kt
            dt.Rows.Add(rowAdd)
            ' Only the two semester classifications are tallied; the yearly XL is not counted.
            Call countXepLoai(rowAdd)
          End With
        End If
      Else
        ' A year with no scores still gets a row with zeros and the zero-score classification, and
        ' that row is tallied.
        rowAdd!Nam_hoc = nht
        rowAdd!Diem_HK1 = 0
        rowAdd!XL_HK1 = getXepLoai(0.0)
        rowAdd!Diem_HK2 = 0
        rowAdd!XL_HK2 = getXepLoai(0.0)
        rowAdd!Diem = 0
        rowAdd!XL = getXepLoai(0.0)

        '-----KHEN THUONG KY LUAT
        Dim kl_kt As String = ""
        dvKyLuat.RowFilter = "Nam_hoc = '" & nht & "'"
        dvKhenThuong.RowFilter = "Nam_hoc = '" & nht & "'"

        'KY LUAT
        For Each dr As DataRow In dvKyLuat.ToTable.Copy.Rows
          kl_kt += IIf(kl_kt.Equals(""), dr!Noi_dung, vbCrLf & dr!Noi_dung)
        Next
        'KHEN THUONG
        For Each dr As DataRow In dvKhenThuong.ToTable.Copy.Rows
          kl_kt += IIf(kl_kt.Equals(""), dr!Noi_dung, vbCrLf & dr!Noi_dung)
        Next
        rowAdd!Khen_thuong_Ky_luat = kl_kt
        dt.Rows.Add(rowAdd)
        Call countXepLoai(rowAdd)
      End If
    Next
    Return dt
  End Function
  'GET SO LUONG
  Public Sub countXepLoai(ByVal row As DataRow)
    ' Any exception ends counting for this row, and counts already made are kept.
    Try
      ' Labels must match Xep_loai text exactly; any other value, including the empty string from
      ' getXepLoai, is not counted.
      Select Case row!XL_HK1
        Case "Xuất sắc" : mSL_SX += 1
        Case "Tốt" : mSL_Gioi += 1
        Case "Khá" : mSL_Kha += 1
        Case "TB. Khá" : mSL_TBK += 1
        Case "Trung bình" : mTB += 1
        Case "Yếu" : mYeu += 1
        Case "Kém" : mKem += 1
      End Select
      Select Case row!XL_HK2
        Case "Xuất sắc" : mSL_SX += 1
        Case "Tốt" : mSL_Gioi += 1
        Case "Khá" : mSL_Kha += 1
        Case "TB. Khá" : mSL_TBK += 1
        Case "Trung bình" : mTB += 1
        Case "Yếu" : mYeu += 1
        Case "Kém" : mKem += 1
      End Select

    Catch ex As Exception

    End Try
  End Sub
  ''' <summary>
  ''' A score of 0 takes the last row of the rating table. Otherwise the first band with Tu_diem
  ''' &lt; score &lt;= Den_diem wins, so a band from 80 to 90 accepts 90 but not 80. A score that
  ''' fits no band gets "".
  ''' </summary>
  Public Function getXepLoai(ByVal Diem As Double) As String
    Dim XL As String = ""
    If Diem = 0 Then
      Return mXepLoaiRenLuyen.Rows(mXepLoaiRenLuyen.Rows.Count - 1).Item("Xep_loai")
    End If
    For Each dr As DataRow In mXepLoaiRenLuyen.Rows
      If Diem <= dr!Den_diem And Diem > dr!Tu_diem Then
        Return dr!Xep_loai
      End If
    Next
    Return XL
  End Function
  ''' <summary>
  ''' Returns all of the student's discipline records; getDiemRL then filters them by Nam_hoc and
  ''' reads Noi_dung.
  ''' </summary>
  Public Function getKyLuat(ByVal ID_sv As Integer) As DataTable
    Dim dt As DataTable
    dt = UDB.SelectTable("select kl.* from STU_KyLuatSinhVien klsv " _
                         & " JOIN STU_KyLuat kl ON klsv.ID_ky_luat = kl.ID_ky_luat " _
                         & " WHERE klsv.ID_sv = " & ID_sv)
    Return dt
  End Function
  ''' <summary>
  ''' Same shape as getKyLuat, and also filtered by Nam_hoc in getDiemRL.
  ''' </summary>
  Public Function getKhenThuong(ByVal ID_Sv As Integer) As DataTable
    Dim dt As DataTable = UDB.SelectTable("select kl.* from STU_KhenThuongSinhVien klsv " _
                         & " JOIN STU_KhenThuong kl ON klsv.ID_khen_thuong = kl.ID_khen_thuong " _
                         & " WHERE klsv.ID_sv = " & ID_Sv)
    Return dt
  End Function
End Class
