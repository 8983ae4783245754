Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' Classes (STU_Lop). The list constructor takes the comma-separated class IDs the user may
    ''' see ("0,5,7"); the catalogue lists (levels, faculties, intakes, trades) are drawn from the
    ''' classes still studying among them.
    ''' </summary>
    Partial Public Class Lop_BLL
        Private mID_lops As String = "0"
        Private mdtDangHoc As DataTable = Nothing

        Public Sub New()
        End Sub

        Public Sub New(ByVal ID_he As Integer, ByVal ID_khoa As Integer, ByVal Khoa_hoc As Integer)
        End Sub

        Public Sub New(ByVal ID_lops As String, ByVal ID_he As Integer, ByVal ID_khoa As Integer, ByVal Dang_hoc As Integer)
            mID_lops = IIf(ID_lops Is Nothing OrElse ID_lops.ToString = "", "0", ID_lops)
        End Sub

        ''' <summary>Every class of the list, graduated or not.</summary>
        Public Function Danh_sach_lop() As DataTable
            Return UDB.SelectTableSP("STU_Lop_Load", New SqlParameter("@ID_lops", mID_lops), New SqlParameter("@Dang_hoc", 0))
        End Function

        ''' <summary>
        ''' Classes of the list still studying, ordered by level, intake, trade and name, with an
        ''' editable Chon column first.
        ''' </summary>
        Public Function Danh_sach_lop_dang_hoc() As DataTable
            Dim dt As DataTable = UDB.SelectTableSP("STU_Lop_Load", New SqlParameter("@ID_lops", mID_lops), New SqlParameter("@Dang_hoc", 1))
            Dim col As DataColumn = dt.Columns.Add("Chon", GetType(Boolean))
            col.DefaultValue = False
            For Each dr As DataRow In dt.Rows
                dr("Chon") = False
            Next
            col.SetOrdinal(0)
            For Each c As DataColumn In dt.Columns
                c.ReadOnly = False
            Next
            dt.AcceptChanges()
            Return dt
        End Function

        Private ReadOnly Property DangHoc() As DataTable
            Get
                If mdtDangHoc Is Nothing Then mdtDangHoc = Danh_sach_lop_dang_hoc()
                Return mdtDangHoc
            End Get
        End Property

        Private Function Distinct(ByVal sort As String, ByVal ParamArray cols() As String) As DataTable
            Dim dv As New DataView(DangHoc)
            dv.Sort = sort
            Return dv.ToTable(True, cols)
        End Function

        ''' <summary>Levels: ID_he, Ten_he.</summary>
        Public ReadOnly Property He_dao_tao() As DataTable
            Get
                Return Distinct("Ten_he", "ID_he", "Ten_he")
            End Get
        End Property

        ''' <summary>Faculties: ID_khoa, Ten_khoa, ID_he.</summary>
        Public ReadOnly Property Khoa() As DataTable
            Get
                Return Distinct("Ten_khoa", "ID_khoa", "Ten_khoa", "ID_he")
            End Get
        End Property

        ''' <summary>Intakes: Khoa_hoc, its text, ID_he, ID_khoa.</summary>
        Public ReadOnly Property Khoa_hoc() As DataTable
            Get
                Dim dt As DataTable = Distinct("Khoa_hoc", "Khoa_hoc", "ID_he", "ID_khoa")
                dt.Columns.Add("Khoa_hoc_text", GetType(String)).SetOrdinal(1)
                For Each dr As DataRow In dt.Rows
                    dr("Khoa_hoc_text") = dr("Khoa_hoc").ToString
                Next
                Return dt
            End Get
        End Property

        ''' <summary>Trades: ID_chuyen_nganh, Chuyen_nganh, ID_he, ID_khoa, Khoa_hoc.</summary>
        Public ReadOnly Property Chuyen_nganh_dao_tao() As DataTable
            Get
                Return Distinct("Chuyen_nganh", "ID_chuyen_nganh", "Chuyen_nganh", "ID_he", "ID_khoa", "Khoa_hoc")
            End Get
        End Property

        ''' <summary>Classes: ID_lop, Ten_lop, ID_he, ID_khoa, Khoa_hoc, ID_chuyen_nganh, Nien_khoa.</summary>
        Public ReadOnly Property Lop() As DataTable
            Get
                Return Distinct("Ten_lop", "ID_lop", "Ten_lop", "ID_he", "ID_khoa", "Khoa_hoc", "ID_chuyen_nganh", "Nien_khoa")
            End Get
        End Property
    End Class
End Namespace
