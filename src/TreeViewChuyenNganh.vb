''' <summary>
''' Class tree of the class list (frmESS_LopList): level › intake › trade › class, for the classes
''' the user may access. Load_TreeView(True) also lists the graduated classes.
''' </summary>
Public Class TreeViewChuyenNganh
    Dim mdtLop As DataTable
    Dim mID_he As Integer = 0
    Dim mID_khoa As Integer = 0
    Dim mKhoa_hoc As Integer = 0
    Dim mID_chuyen_nganh As Integer = 0
    Dim mID_lop_list As String = Nothing
    Dim mNode As New TreeNode
    Sub New()
        InitializeComponent()
    End Sub
    Public Event TreeNodeSelected_()
    Private Sub trvLop_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvLop.AfterSelect
        If e.Node Is Nothing Then Exit Sub
        ' Tag depth gives the node level: ID_he, ID_he#Khoa_hoc, ID_he#Khoa_hoc#ID_chuyen_nganh,
        ' ID_he#Khoa_hoc#ID_chuyen_nganh#ID_lop.
        Dim strTags As String() = Split(e.Node.Tag, "#")
        mNode.BackColor = trvLop.BackColor
        mNode = e.Node
        mNode.BackColor = Color.DeepSkyBlue
        mID_he = CInt(strTags(0))
        mKhoa_hoc = If(strTags.Length >= 2, CInt(strTags(Math.Min(1, strTags.Length - 1))), 0)
        mID_chuyen_nganh = If(strTags.Length >= 3, CInt(strTags(Math.Min(2, strTags.Length - 1))), 0)
        mID_khoa = 0
        mID_lop_list = ""
        For Each dr As DataRow In dtLop.Rows
            If CInt(dr("ID_he")) <> mID_he Then Continue For
            If strTags.Length >= 2 AndAlso CInt(dr("Khoa_hoc")) <> mKhoa_hoc Then Continue For
            If strTags.Length >= 3 AndAlso CInt(dr("ID_chuyen_nganh")) <> mID_chuyen_nganh Then Continue For
            If strTags.Length >= 4 AndAlso dr("ID_lop").ToString <> strTags(3) Then Continue For
            If strTags.Length >= 4 Then mID_khoa = CInt(dr("ID_khoa"))
            mID_lop_list &= IIf(mID_lop_list = "", "", ",") & dr("ID_lop").ToString
        Next
        RaiseEvent TreeNodeSelected_()
    End Sub
    Public Sub Load_TreeView(ByVal Ca_ra_truong As Boolean)
        If trvLop Is Nothing Then Exit Sub
        Dim ID_lop_list As String = "0"
        If gobjUser IsNot Nothing AndAlso gobjUser.dsID_lop <> "" Then ID_lop_list &= "," & gobjUser.dsID_lop
        Dim dblop As New ESS.BLL.BLL.Lop_BLL(ID_lop_list, -1, -1, IIf(Ca_ra_truong, -1, 1))
        If Ca_ra_truong Then
            dtLop = dblop.Danh_sach_lop()
        Else
            dtLop = dblop.Danh_sach_lop_dang_hoc()
        End If
        mID_lop_list = Nothing
        ' Mono's Nodes.Clear moves the selection to the next node as it removes the selected one,
        ' raising AfterSelect; WinForms raises none, so the selection is dropped first.
        trvLop.SelectedNode = Nothing
        trvLop.Nodes.Clear()
        Dim nodeHe As TreeNode = Nothing, nodeKhoaHoc As TreeNode = Nothing, nodeNghe As TreeNode = Nothing
        For Each dr As DataRow In dtLop.Rows
            Dim tagHe As String = dr("ID_he").ToString
            Dim tagKhoaHoc As String = tagHe & "#" & dr("Khoa_hoc").ToString
            Dim tagNghe As String = tagKhoaHoc & "#" & dr("ID_chuyen_nganh").ToString
            If nodeHe Is Nothing OrElse nodeHe.Tag <> tagHe Then
                nodeHe = trvLop.Nodes.Add("Trình độ: " & dr("Ten_he"))
                nodeHe.Tag = tagHe
                nodeHe.Expand()
                nodeKhoaHoc = Nothing
            End If
            If nodeKhoaHoc Is Nothing OrElse nodeKhoaHoc.Tag <> tagKhoaHoc Then
                nodeKhoaHoc = nodeHe.Nodes.Add("Khoá: " & dr("Khoa_hoc"))
                nodeKhoaHoc.Tag = tagKhoaHoc
                nodeNghe = Nothing
            End If
            If nodeNghe Is Nothing OrElse nodeNghe.Tag <> tagNghe Then
                nodeNghe = nodeKhoaHoc.Nodes.Add("Nghề: " & dr("Chuyen_nganh"))
                nodeNghe.Tag = tagNghe
            End If
            Dim nodeLop As TreeNode = nodeNghe.Nodes.Add(dr("Ten_lop").ToString)
            nodeLop.Tag = tagNghe & "#" & dr("ID_lop").ToString
            If dr("Ra_truong") Then nodeLop.ForeColor = Color.Gray
        Next
    End Sub
    Public Property dtLop() As DataTable
        Get
            Return mdtLop
        End Get
        Set(ByVal Value As DataTable)
            mdtLop = Value
        End Set
    End Property
    Public ReadOnly Property ID_he() As Integer
        Get
            Return mID_he
        End Get
    End Property
    Public ReadOnly Property ID_khoa() As Integer
        Get
            Return mID_khoa
        End Get
    End Property
    Public ReadOnly Property Khoa_hoc() As Integer
        Get
            Return mKhoa_hoc
        End Get
    End Property
    Public ReadOnly Property ID_chuyen_nganh() As Integer
        Get
            Return mID_chuyen_nganh
        End Get
    End Property
    Public ReadOnly Property ID_lop_list() As String
        Get
            Return mID_lop_list
        End Get
    End Property
End Class
