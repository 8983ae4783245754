Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' Class assignment: the students without a class, the search and sort fields offered by the
    ''' assignment screens, and the sort of the list to assign.
    ''' </summary>
    Public Class PhanLop_BLL
        Private mFieldSearch As String = ""
        Private mOpera As String = ""
        Private mValue As Object = ""
        Private mUserID As Integer = 0
        Private mIsDangKy_hoc As Boolean = False

        Public Sub New()
        End Sub

        Public Sub New(ByVal FieldSearch As String, ByVal Opera As String, ByVal Value As Object, ByVal UserID As Integer, ByVal IsDangKy_hoc As Boolean)
            mFieldSearch = FieldSearch
            mOpera = Opera
            mValue = Value
            mUserID = UserID
            mIsDangKy_hoc = IsDangKy_hoc
        End Sub

        ''' <summary>Fields the list to assign can be sorted by: Chon (0/1), FieldName, FieldID (sort expression).</summary>
        Public ReadOnly Property TableHoSoSapXep() As DataTable
            Get
                Dim dt As New DataTable
                dt.Columns.Add("Chon", GetType(Integer))
                dt.Columns.Add("FieldName", GetType(String))
                dt.Columns.Add("FieldID", GetType(String))
                dt.Rows.Add(0, "Họ tên", "Ho_ten")
                dt.Rows.Add(0, "Ngày sinh", "Ngay_sinh")
                dt.Rows.Add(0, "Giới tính", "ID_gioi_tinh")
                dt.Rows.Add(0, "Tổng điểm", "Tong_diem DESC")
                dt.Rows.Add(0, "Ngành tuyển sinh", "Nganh_tuyen_sinh")
                dt.Rows.Add(0, "Số báo danh", "SBD")
                Return dt
            End Get
        End Property

        ''' <summary>Fields the candidates can be searched on: field name, caption.</summary>
        Public ReadOnly Property TableHoSoTimKiem() As DataTable
            Get
                Dim dt As New DataTable
                dt.Columns.Add("Field", GetType(String))
                dt.Columns.Add("Caption", GetType(String))
                dt.Rows.Add("Ho_ten", "Họ tên")
                dt.Rows.Add("Ma_sv", "Mã sinh viên")
                dt.Rows.Add("Nganh_tuyen_sinh", "Ngành tuyển sinh")
                dt.Rows.Add("Lop", "Lớp")
                dt.Rows.Add("SBD", "Số báo danh")
                dt.Rows.Add("Dang_ky_hoc", "Đăng ký học")
                dt.Rows.Add("ID_gioi_tinh", "Giới tính")
                dt.Rows.Add("Tong_diem", "Tổng điểm")
                Return dt
            End Get
        End Property

        ''' <summary>Search operators: ID, operator text.</summary>
        Public Function TableOperator() As DataView
            Dim dt As New DataTable
            dt.Columns.Add("ID", GetType(Integer))
            dt.Columns.Add("Operator", GetType(String))
            dt.Rows.Add(1, "=")
            dt.Rows.Add(2, "<>")
            dt.Rows.Add(3, ">")
            dt.Rows.Add(4, ">=")
            dt.Rows.Add(5, "<")
            dt.Rows.Add(6, "<=")
            dt.Rows.Add(7, "like")
            Return dt.DefaultView
        End Function

        Public Function TableNhapHoc() As DataTable
            Dim dt As New DataTable
            dt.Columns.Add("Dang_ky_hoc", GetType(Integer))
            dt.Columns.Add("Ten", GetType(String))
            dt.Rows.Add(1, "Có đăng ký học")
            dt.Rows.Add(0, "Không đăng ký học")
            Return dt
        End Function

        Public Function TableGioiTinh() As DataTable
            Dim dt As New DataTable
            dt.Columns.Add("ID_gioi_tinh", GetType(Integer))
            dt.Columns.Add("Gioi_tinh", GetType(String))
            dt.Rows.Add(0, "Nam")
            dt.Rows.Add(1, "Nữ")
            Return dt
        End Function

        ''' <summary>
        ''' Students without a class, of the level ID_he when it is positive, matching the search
        ''' field, operator and value given to the constructor. LoaiNV2 leaves out the students
        ''' with a second-choice trade.
        ''' </summary>
        Public Function DanhSachSinhVienLoc(ByVal LoaiNV2 As Boolean, ByVal ID_he As Integer) As DataView
            Dim dt As DataTable = UDB.SelectTableSP("STU_PhanLop_DanhSachChuaPhanLop", _
                New SqlParameter("@ID_he", ID_he), New SqlParameter("@Nam_nhap_hoc", 0), New SqlParameter("@Loai_NV2", IIf(LoaiNV2, 1, 0)))
            Prepare(dt, GetType(Integer), 0)
            Dim dv As DataView = dt.DefaultView
            If mFieldSearch <> "" AndAlso mOpera <> "" AndAlso mValue IsNot Nothing AndAlso mValue.ToString <> "" Then
                Dim v As String = mValue.ToString.Replace("'", "''")
                If mOpera.ToLower = "like" Then
                    dv.RowFilter = "Convert(" & mFieldSearch & ", 'System.String') LIKE '%" & v & "%'"
                ElseIf dt.Columns(mFieldSearch).DataType Is GetType(String) Then
                    dv.RowFilter = mFieldSearch & " " & mOpera & " '" & v & "'"
                Else
                    dv.RowFilter = mFieldSearch & " " & mOpera & " " & Val(v).ToString(Globalization.CultureInfo.InvariantCulture)
                End If
            End If
            Return dv
        End Function

        ''' <summary>
        ''' Students without a class who entered in the year Nam: Chon (False), ID_sv, Ho_ten,
        ''' ChuyenNganhTT, Tong_diem, SBD, Lop, Ten_he, ID_gioi_tinh, Khoi_thi, Nganh_tuyen_sinh,
        ''' ID_LOP, Ten_lop.
        ''' </summary>
        Public Function DanhSachChuaPhanLop(ByVal Nam As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableSP("STU_PhanLop_DanhSachChuaPhanLop", _
                New SqlParameter("@ID_he", 0), New SqlParameter("@Nam_nhap_hoc", Nam), New SqlParameter("@Loai_NV2", 0))
            Prepare(dt, GetType(Boolean), False)
            Return dt
        End Function

        ''' <summary>The list to assign in the order of the sort fields (comma-separated), ready for ID_LOP and Ten_lop.</summary>
        Public Function DanhSachSV_SapXep(ByVal dv As DataView, ByVal sortFields As String) As DataView
            For Each c As DataColumn In dv.Table.Columns
                c.ReadOnly = False
            Next
            Dim dvSort As New DataView(dv.Table)
            dvSort.Sort = IIf(sortFields Is Nothing, "", sortFields)
            Return dvSort
        End Function

        ''' <summary>Adds the Chon column first and makes every column writable.</summary>
        Private Sub Prepare(ByVal dt As DataTable, ByVal chonType As Type, ByVal chonValue As Object)
            Dim col As DataColumn = dt.Columns.Add("Chon", chonType)
            col.DefaultValue = chonValue
            For Each dr As DataRow In dt.Rows
                dr("Chon") = chonValue
            Next
            col.SetOrdinal(0)
            For Each c As DataColumn In dt.Columns
                c.ReadOnly = False
                If c.DataType Is GetType(String) Then c.MaxLength = -1
            Next
            dt.AcceptChanges()
        End Sub
    End Class
End Namespace
