' Handles the admissions registration form. On load it fills the lookup combos and the referrer
' autocomplete list, then either loads an existing record or prepares defaults for a new entry.
' The choice between those two paths rests on mID_sv, which the ShowDialog overload sets before
' the form is first shown. checkValidate marks every invalid control through ErrorProvider1.
' getData copies the controls into a HoSo entity and adds priority points for applicant group and
' area to the scores. Loader becomes True once loading has finished.
Imports System.IO

Imports ESS.DAL.DAL
Imports ESS.Machine
Imports ESS.Machine.Machine
Imports ESS.Entity.Entity
Imports ESS.BLL.BLL
Imports System.Drawing.Imaging


Partial Public Class frmDangKyTuyenSinh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True at the end of Load, and also in the new-record branch before the province
    ''' handler is called directly.
    ''' </summary>
    Dim Loader As Boolean = False
    ''' <summary>
    ''' Zero means a new record. A positive value makes Load fill an existing record and lock its
    ''' code, and makes checkValidate skip the duplicate-code check.
    ''' </summary>
    Dim mID_sv As Integer = 0
    ''' <summary>
    ''' Read from STU_HoSoSinhVien in the ShowDialog overload. The string result is converted to
    ''' Integer on assignment.
    ''' </summary>
    Dim mID_he As Integer = 0
    ''' <summary>
    ''' Comes from the constructor or the ShowDialog overload. On a new record it falls back to
    ''' cmbNam's text, and LoadGiayTo passes it to LoaiGiayTo_BLL.
    ''' </summary>
    Dim mNam_nhap_hoc As String = ""
    Dim mMa_ho_so As String = ""
    ''' <summary>
    ''' Decides whether SimpleButton1 is enabled when the form is opened through the ShowDialog
    ''' overload.
    ''' </summary>
    Dim mTrangThai As Boolean = False
    Dim mNotTemp As Boolean = False
    Dim TS_BLL As New ESS.BLL.BLL.TUYENSINH_BLL
    Dim pathAnh As String = ""
    Dim mTempImg() As Byte
    ''' <summary>
    ''' Shared between FillSuggest calls; it is cleared and refilled each time, so the list never
    ''' piles up duplicates.
    ''' </summary>
    Dim mAutoCompleteSource As New AutoCompleteStringCollection
#Region "Suggestion"
    ''' <summary>
    ''' Only the intake year is kept, so the document loader uses it once the form loads.
    ''' </summary>
    Public Sub New(ID_he As Integer, Nam_nhap_hoc As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mNam_nhap_hoc = Nam_nhap_hoc
    End Sub
    ''' <summary>
    ''' Loads the distinct, non-empty referrer names already saved so that cmbGiao_vien suggests
    ''' them as the user types.
    ''' </summary>
    Private Sub FillSuggest()
        mAutoCompleteSource.Clear()

        Dim _table1 As DataTable = UDB.SelectTable("Select DISTINCT Nguoi_gioi_thieu FROM STU_HoSoSinhVien WHERE Nguoi_gioi_thieu <> ''")


        For Each row As DataRow In _table1.Rows

            ' The ToString call applies to the column name literal, so this reads the
            ' Nguoi_gioi_thieu column of each row.
            mAutoCompleteSource.Add(row("Nguoi_gioi_thieu".ToString()))

        Next


        ' cmbGiao_vien is also filled with teacher names by Fill_ComBo. Whatever text ends up in
        ' it is saved, trimmed, as Nguoi_gioi_thieu.
        cmbGiao_vien.AutoCompleteCustomSource = mAutoCompleteSource

    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
#End Region
    ''' <summary>
    ''' Despite the name, the form opens modelessly through Show. All fields are stored first,
    ''' because Load reads them when Show raises it the first time.
    ''' </summary>
    Public Overloads Sub ShowDialog(ID_sv As Integer, TrangThai As Boolean, NotTemp As Boolean, Nam_nhap_hoc As String)
        Try
            mID_sv = ID_sv
            mTrangThai = TrangThai
            mNotTemp = NotTemp
            SimpleButton1.Enabled = mTrangThai

            ' Rows(0) throws when no record matches ID_sv. The Catch then only shows the message,
            ' and the form opens anyway with mID_he and mMa_ho_so unchanged.
            mID_he = UDB.SelectTable("Select ID_he From STU_HoSoSinhVien Where ID_sv = " & mID_sv).Rows(0)("ID_he").ToString
            mMa_ho_so = UDB.SelectTable("Select Ma_ho_so From STU_HoSoSinhVien Where ID_sv = " & mID_sv).Rows(0)("Ma_ho_so").ToString
            mNam_nhap_hoc = Nam_nhap_hoc


        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
        ' Runs even after a failed lookup, since it sits outside the Try.
        Me.Show()

    End Sub
    'chuyen dổi chữ in hoa 
    Public Function autoUpperChar(ByVal s As String) As String
        If s.Length < 0 Then Return String.Empty

        s = s.ToLower() 'nếu bạn muốn chỉ ký tự đầu viết hoa, các ký tự khác viết thường thì thêm dòng này

        ' Splitting on single spaces yields empty parts for repeated spaces, and those are
        ' dropped. For example "  nguyễn  VĂN a" becomes "Nguyễn Văn A" with single spaces.
        Dim arr() As String = s.Split(New Char() {" "c})
        Dim arrUpper As New List(Of String)

        For Each part As String In arr
            If part.Length > 0 Then
                Dim arrChar() As Char = part.ToCharArray()
                ' The upper-cased string is converted back to a Char on assignment, so only its
                ' first character is kept.
                arrChar(0) = arrChar(0).ToString().ToUpper()
                part = New String(arrChar)
                arrUpper.Add(part)
            End If
        Next

        Return String.Join(" ", arrUpper.ToArray())
    End Function

    Public Function Write_Ma_HoSo() As String
        Dim str As String = ""

        Try
            If cmbNam.SelectedValue >= 2015 Then

            End If
        Catch ex As Exception

        End Try

        Return str
    End Function

#Region "Xử lý Giấy Tờ "
    ''' <summary>
    ''' Fetches the document list for the current record through the year-specific BLL object and
    ''' sorts it by ID_giay_to. Failures are rethrown to Load.
    ''' </summary>
    Private Function LoadGiayTo() As DataView

        Try
            Dim STT As Integer = 0
            Dim obj As New ESS.BLL.BLL.LoaiGiayTo_BLL(mNam_nhap_hoc)
            Dim _dv = obj.LoadGiayTo(mID_sv).DefaultView
            _dv.Sort = "ID_giay_to"

            Return _dv
        Catch ex As Exception
            Throw ex
        End Try


    End Function
#End Region
    ''' <summary>
    ''' The combos must be filled before anything sets their SelectedValue, so Fill_ComBo runs
    ''' first, ahead of both branches.
    ''' </summary>
    Private Sub frmDangKyTuyenSinh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillSuggest()
        Fill_ComBo()
        sinh_ma()
        Add_Nam(cmbNamTN)

        If mID_sv > 0 Then
            Fill_Data_Duyet()
            txtMa_ho_so.Enabled = False
        Else
            cmbID_Noi_sinh.SelectedValue = 10
            txtMa_ho_so.Enabled = True
            Add_Nam(cmbNam)
            ' This relies on Add_Nam having just filled cmbNam, so its text is the default year.
            If mNam_nhap_hoc = "" Then mNam_nhap_hoc = cmbNam.Text
            cmdNguon_du_lieu.SelectedIndex = 2
            optNam.Checked = True
            dtpNgay_dang_ky.Value = Date.Now.Date
            txtNguoi_tiep_nhan.Text = gobjUser.FullName
            ' Set before the province handler is invoked directly with Nothing arguments, so that
            ' call already sees loading as finished.
            Loader = True
            cmbID_tinh_SelectedIndexChanged_2(Nothing, Nothing)
        End If
        ' Bound on both paths. For a new record mID_sv is still 0 when the documents load.
        grcGiayTo.DataSource = LoadGiayTo()
        Loader = True
    End Sub

    ''' <summary>
    ''' Each FillCombo call loads an ID and name pair from one table. A default SelectedValue is
    ''' only assigned after the matching fill, because the value must exist among the items.
    ''' </summary>
    Private Sub Fill_ComBo()
        FillCombo(cbId_he, "SELECT ID_he,Ten_he FROM STU_he ORDER BY Sap_xep")
        cbId_he.SelectedValue = 10
        FillCombo(cmbID_tinh, "SELECT ID_tinh,Ten_tinh FROM STU_Tinh ORDER BY Ten_tinh ASC")
        cmbID_tinh.SelectedValue = 10
        FillCombo(cmbID_Noi_sinh, "SELECT ID_tinh,Ten_tinh FROM STU_Tinh ORDER BY Ten_tinh ASC")
        FillCombo(cmbID_khoa, "SELECT ID_khoa,Ten_khoa FROM STU_Khoa ORDER BY Ten_Khoa ASC")
        FillCombo(cmbID_nganh, "SELECT ID_chuyen_nganh , Chuyen_nganh FROM STU_ChuyenNganh ORDER BY Chuyen_nganh")
        FillCombo(cmbId_nganh_NV2, "SELECT ID_chuyen_nganh , Chuyen_nganh FROM STU_ChuyenNganh ORDER BY Chuyen_nganh")
        FillCombo(cmbID_doi_tuong_TS, "Select ID_dt, Ten_dt from STU_DoiTuong")
        FillCombo(cmbID_khu_vuc, "Select ID_kv, Ten_kv from STU_KhuVuc")
        FillCombo(cmbDan_toc, "Select ID_dan_toc, Dan_toc from Stu_DanToc ORDER BY Dan_toc ASC")
        FillCombo(cmbGiao_vien, "Select ID_cb,Ho_ten from PLAN_GiaoVien ORDER BY Ho_ten ASC")
        cmbDan_toc.SelectedValue = 27
        FillCombo(cmbNoiCap, "SELECT ID_tinh,Ten_tinh FROM STU_Tinh ORDER BY Ten_tinh ASC")
        txtDoi_tuong_TS.Items.Clear()
        ' Despite its txt prefix this is a combo. Its selected training level is stored as
        ' Doi_tuong_TS and is required by checkValidate.
        FillCombo(txtDoi_tuong_TS, "Select ID_trinh_do,Ten_trinh_do FROM STU_TrinhDoDaoTao ORDER BY Ten_trinh_do")
    End Sub

    Private Sub cmbID_tinh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
   
#Region "getData"
    Private Sub getData(ByVal HS As ESS.Entity.Entity.HoSo)
        Dim Doi_tuong As Double
        Dim Khu_vuc As Double

        HS.Ho_ten = txtHo_ten.Text
        HS.Ma_ho_so = txtMa_ho_so.Text

        If cmbNam.Text <> "" Then
            HS.Nam_nhap_hoc = cmbNam.Text
        End If
        HS.CMND = txtCMND.Text
        If dtmNgay_cap.Checked Then
            HS.Ngay_cap = dtmNgay_cap.Value
        End If

        HS.Ngay_sinh = dtmNgay_sinh.Value
        HS.Noi_cap = cmbNoiCap.Text

        HS.ID_tinh_ns = cmbID_Noi_sinh.SelectedValue

        ' A ward is stored only when one is selected with a positive ID; otherwise the field
        ' receives DBNull.Value's string form.
        If cmbXa_ns.SelectedValue > 0 Then
            HS.Xa_phuong_ns = cmbXa_ns.SelectedValue
        Else
            HS.Xa_phuong_ns = DBNull.Value.ToString
        End If
        HS.ID_huyen_ns = cmbID_huyen_ns.SelectedValue
        If cmbXa.SelectedValue > 0 Then
            HS.Xa_phuong_tt = cmbXa.SelectedValue
        Else
            HS.Xa_phuong_tt = DBNull.Value.ToString
        End If
        HS.ID_tinh_tt = cmbID_tinh.SelectedValue
        HS.ID_huyen_tt = cmbID_huyen.SelectedValue
        HS.Dien_thoai_NR = ""
        HS.Dienthoai_canhan = txtDienThoaiCaNhan.Text
        HS.Email = txtEmail.Text
        HS.ID_he = cbId_he.SelectedValue
        'choose cung 1 ngành
        HS.Nganh_tuyen_sinh = cmbID_nganh.SelectedValue

        'xử lý ngành 

        HS.ID_Chuyen_nganh = cmbID_khoa.SelectedValue
        HS.Ten_truong_THPT = txtTen_truong_THPT.Text
        HS.Dia_chi_THPT = txtDia_chi_THPT.Text
        ' The position in the source list is stored, not its text.
        HS.Nguon_du_lieu = cmdNguon_du_lieu.SelectedIndex
        HS.Ho_ten_cha = txtHT_cha.Text
        HS.Nghe_nghiep_cha = txtSDT_cha.Text
        HS.Ho_ten_me = txtHT_me.Text
        HS.Nghe_nghiep_me = txtSDT_Me.Text
        HS.Doi_tuong_TS = txtDoi_tuong_TS.SelectedValue
        HS.Ngay_vao_doan = dtmNgay_doan.Value
        HS.Ngay_vao_dang = dtmNgay_dang.Value
        HS.Nguoi_gioi_thieu = cmbGiao_vien.Text.Trim
        ''hình ảnh 
        Try
            ' With no picture, Save throws on the Nothing image and the empty Catch leaves HS.Anh
            ' as it was. Otherwise the photo is stored as BMP bytes.
            Dim img As Image = pcAnh.Image
            Dim ms As New System.IO.MemoryStream()
            img.Save(ms, ImageFormat.Bmp)
            Dim arrImage() As Byte = ms.GetBuffer()
            HS.Anh = arrImage
        Catch ex As Exception

        End Try
        Doi_tuong = 0
        ' Applicant groups 1 to 5 earn 2.0 points and 6 to 10 earn 1.0. Any other positive ID
        ' earns nothing but is still stored, and no selection sets 0 (saved as NULL).
        If cmbID_doi_tuong_TS.SelectedValue > 0 Then
            Select Case cmbID_doi_tuong_TS.SelectedValue

                Case 1, 2, 3, 4, 5
                    Doi_tuong = 2.0
                    HS.ID_doi_tuong_TS = cmbID_doi_tuong_TS.SelectedValue
                Case 6, 7, 8, 9, 10
                    Doi_tuong = 1.0
                    HS.ID_doi_tuong_TS = cmbID_doi_tuong_TS.SelectedValue
                Case Else
                    Doi_tuong = 0.0
                    HS.ID_doi_tuong_TS = cmbID_doi_tuong_TS.SelectedValue
            End Select
        Else
            Doi_tuong = 0.0
            HS.ID_doi_tuong_TS = 0
        End If

   
        ' Area 1 gives 1.5 points, area 4 gives 0.5 and area 5 gives 1. Any other positive area is
        ' stored with 0 points, and no selection stores 0.
        Dim ID_khu_vuc As Integer = cmbID_khu_vuc.SelectedValue
        Khu_vuc = 0.0
        If ID_khu_vuc > 0 Then
          
            If ID_khu_vuc = 1 Then
                Khu_vuc = 1.5
            ElseIf ID_khu_vuc = 4 Then
                Khu_vuc = 0.5
            ElseIf ID_khu_vuc = 5 Then
                Khu_vuc = 1
            Else
                Khu_vuc = 0.0
            End If

            HS.ID_khu_vuc_TS = ID_khu_vuc
        Else
            Khu_vuc = 0.0
            HS.ID_khu_vuc_TS = 0
        End If

        ' A blank score counts as 0. Non-blank text is parsed with the current culture, as
        ' IsNumeric also does in checkValidate.
        If txtToan.Text.Length > 0 Then
            HS.Diem1 = Convert.ToDouble(txtToan.Text)
        Else
            HS.Diem1 = 0
        End If
        If txtLy.Text.Length > 0 Then
            HS.Diem2 = Convert.ToDouble(txtLy.Text)
        Else
            HS.Diem2 = 0
        End If
        If txtHoa.Text.Length > 0 Then
            HS.Diem3 = Convert.ToDouble(txtHoa.Text)
        Else
            HS.Diem3 = 0
        End If
        If txtM4.Text.Length > 0 Then
            HS.Diem4 = Convert.ToDouble(txtM4.Text)
        Else
            ' A blank fourth score is filled with the priority points instead. For example, area 1
            ' and group 3 store 1.5 + 2.0 = 3.5.
            HS.Diem4 = Khu_vuc + Doi_tuong


        End If

        ' The total adds the three scores to the priority points, e.g. 7.5, 6 and 8 with area 4
        ' (0.5) and group 7 (1.0) give 23.0.
        HS.Tong_diem = HS.Diem1 + HS.Diem2 + HS.Diem3 + Khu_vuc + Doi_tuong
        ' If neither option is checked, ID_gioi_tinh keeps whatever value HS already had.
        If optNam.Checked Then
            HS.ID_gioi_tinh = 0
        ElseIf optNu.Checked Then
            HS.ID_gioi_tinh = 1
        End If
        HS.ID_dan_toc = cmbDan_toc.SelectedValue

        HS.UserName_tiep_nhan = txtNguoi_tiep_nhan.Text
        HS.Dia_chi_tt = txtDia_chi.Text
        HS.Dia_chi_ns = txtDia_chi_ns.Text
        ' This is written again without the empty check used earlier, so cmbNam's text is stored
        ' even when it is blank.
        HS.Nam_nhap_hoc = cmbNam.Text
        HS.Dia_chi_bao_tin = txtDia_chi_bao_tin.Text
        HS.Dienthoai_canhan_cha = txtSDT_cha.Text
        ' Parses the picker's displayed text with the current culture rather than reading its
        ' Value.
        HS.Ngay_dang_ky = CDate(dtpNgay_dang_ky.Text)

        HS.Ghi_chu = txtGhiChu.Text
        HS.Da_nhap_truong = False
        HS.Dang_ky_hoc = False
        HS.Nganh_tuyen_sinh_NV2 = cmbId_nganh_NV2.SelectedValue


        If txtDiem_quy_doi_TN.Text <> "" Then
            ' The text is converted implicitly to the property's type, so it must parse as a
            ' number.
            HS.Diem_quy_doi_TN = txtDiem_quy_doi_TN.Text

        Else
            HS.Diem_quy_doi_TN = 0
        End If


        If txtTong_diem_TN.Text <> "" Then
            HS.Tong_diem_TN = txtTong_diem_TN.Text

        Else
            HS.Tong_diem_TN = 0
        End If

        ' Each checkbox maps directly to its Boolean flag.
        If ckBan_Sao.Checked Then
            HS.Giay_chung_nhan = True
        Else
            HS.Giay_chung_nhan = False
        End If
        If ckbDangkihoctoi.Checked Then
            HS.Dang_ki_hoc_toi = True
        Else
            HS.Dang_ki_hoc_toi = False
        End If

        If ckbCo_so.Checked Then
            HS.Co_so = True
        Else
            HS.Co_so = False
        End If
        HS.Ton_giao = txtTonGiao.Text
        HS.Nam_tot_nghiep = cmbNamTN.Text

    End Sub
#End Region
    ''' <summary>
    ''' Refreshes the referrer suggestions first, so names saved a moment ago are offered. Some
    ''' selections, such as the field, system and ethnicity combos, keep their values.
    ''' </summary>
    Private Sub ResetTextBox()
        FillSuggest()
        txtDienThoaiCaNhan.Text = ""
        txtCMND.Text = ""
        txtHo_ten.Text = ""
        txtHoa.Text = ""
        txtLy.Text = ""
        txtToan.Text = ""
        txtM4.Text = ""
        txtDia_chi.Text = ""
        cmbID_tinh.SelectedIndex = -1
        cmbID_Noi_sinh.SelectedIndex = -1
        cmbID_huyen.SelectedIndex = -1
        txtDia_chi_bao_tin.Text = ""
        txtTen_truong_THPT.Text = ""
        txtDia_chi_THPT.Text = ""
        txtEmail.Text = ""
        cmbNoiCap.SelectedIndex = -1
        txtGhiChu.Text = ""
        txtHT_cha.Text = ""
        txtHT_me.Text = ""
        txtSDT_cha.Text = ""
        txtSDT_Me.Text = ""
        cmbID_doi_tuong_TS.SelectedIndex = -1
        txtDoi_tuong_TS.SelectedIndex = -1
        cmbID_huyen.SelectedIndex = -1
        cmbID_khu_vuc.SelectedIndex = -1
        dtmNgay_cap.Checked = False
        txtTong_diem_TN.Text = ""
        txtDiem_quy_doi_TN.Text = ""
        ckbDangkihoctoi.Checked = False
        pcAnh.Image = Nothing
    End Sub

    ''' <summary>
    ''' Every check runs without an early return, so all invalid controls are marked at once. Focus
    ''' ends on the last failing control checked.
    ''' </summary>
    Private Function checkValidate() As Boolean
        Dim bOK As Boolean = True
        ErrorProvider1.Dispose()
        ' The name must be at least five characters long; shorter names, including blank ones,
        ' fail.
        If txtHo_ten.Text.Length < 5 Then
            ErrorProvider1.SetError(txtHo_ten, "Bạn phải nhập họ tên")
            txtHo_ten.Focus()
            bOK = False
        End If
       

        If txtMa_ho_so.Text.Length = 0 Then
            ErrorProvider1.SetError(txtMa_ho_so, "Bạn phải nhập mã hồ sơ")
            txtMa_ho_so.Focus()
            bOK = False
        End If

        ' The uniqueness check applies only to new records. A False result from checkMaHoSo is
        ' treated as the code already existing.
        If mID_sv <= 0 Then


            If TS_BLL.checkMaHoSo(txtMa_ho_so.Text) = False Then
                ErrorProvider1.SetError(txtMa_ho_so, "Mã hồ sơ đã tồn tại")
                txtMa_ho_so.Focus()
                bOK = False
            End If

        End If

        If txtNguoi_tiep_nhan.Text.Length < 5 Then
            ErrorProvider1.SetError(txtNguoi_tiep_nhan, "Bạn phải nhập người tiếp nhận")
            txtNguoi_tiep_nhan.Focus()
            bOK = False
        End If
       

        ' Each score may be blank. Otherwise it must be numeric and between 0 and 10 inclusive, so
        ' "10" passes while "10.5" and "-1" fail.
        If txtHoa.Text.Length > 0 Then
            If IsNumeric(txtHoa.Text.Trim) = False Then
                ErrorProvider1.SetError(txtHoa, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtHoa.Focus()
                bOK = False
            ElseIf Convert.ToDouble(txtHoa.Text) < 0 Or Convert.ToDouble(txtHoa.Text) > 10 Then
                ErrorProvider1.SetError(txtHoa, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtHoa.Focus()
                bOK = False
            End If
        End If
        If txtLy.Text.Length > 0 Then

            If IsNumeric(txtLy.Text.Trim) = False Then
                ErrorProvider1.SetError(txtLy, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtLy.Focus()
                bOK = False
            ElseIf Convert.ToDouble(txtLy.Text) < 0 Or Convert.ToDouble(txtLy.Text) > 10 Then
                ErrorProvider1.SetError(txtLy, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtLy.Focus()
                bOK = False
            End If
        End If
        If txtToan.Text.Length > 0 Then

            If IsNumeric(txtToan.Text.Trim) = False Then
                ErrorProvider1.SetError(txtToan, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtToan.Focus()
                bOK = False
            ElseIf Convert.ToDouble(txtToan.Text) < 0 Or Convert.ToDouble(txtToan.Text) > 10 Then
                ErrorProvider1.SetError(txtToan, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtToan.Focus()
                bOK = False
            End If
        End If
        If txtM4.Text.Length > 0 Then

            If IsNumeric(txtM4.Text.Trim) = False Then
                ErrorProvider1.SetError(txtM4, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtM4.Focus()
                bOK = False
            ElseIf Convert.ToDouble(txtM4.Text) < 0 Or Convert.ToDouble(txtM4.Text) > 10 Then
                ErrorProvider1.SetError(txtM4, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 10")
                txtM4.Focus()
                bOK = False
            End If
        End If

        ' This is the field saved as Nganh_tuyen_sinh. The faculty combo is checked next and is
        ' saved as ID_Chuyen_nganh.
        If cmbID_nganh.SelectedIndex < 0 Then
            ErrorProvider1.SetError(cmbID_nganh, "Bạn phải chọn chuyên ngành học")
            cmbID_nganh.Focus()
            bOK = False
        End If
        If cmbID_khoa.SelectedIndex < 0 Then
            ErrorProvider1.SetError(cmbID_khoa, "Bạn phải chọn ngành học")
            cmbID_khoa.Focus()
            bOK = False
        End If

        If cmbID_khoa.SelectedIndex < 0 Then
            ErrorProvider1.SetError(cmbID_khoa, "Bạn phải chọn Khoa")
            cmbID_khoa.Focus()
            bOK = False
        End If

        If cbId_he.SelectedIndex < 0 Then
            ErrorProvider1.SetError(cbId_he, "Bạn phải chọn Hệ")
            cbId_he.Focus()
            bOK = False
        End If
        
        ' The ID number is optional, but when given it must pass IsNumeric.
        If txtCMND.Text.Length > 0 Then

            If Not IsNumeric(txtCMND.Text) Then
                ErrorProvider1.SetError(txtCMND, "Số chứng minh không hợp lệ")
                txtCMND.Focus()
                bOK = False
            End If

        End If

        ' A training level must be chosen, because getData stores its SelectedValue as
        ' Doi_tuong_TS.
        If txtDoi_tuong_TS.SelectedIndex < 0 Then
            ErrorProvider1.SetError(txtDoi_tuong_TS, "Bạn phải chọn trình độ đào tạo")
            txtDoi_tuong_TS.Focus()
            bOK = False
        End If
        Return bOK
    End Function

    
End Class
