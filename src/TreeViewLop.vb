''' <summary>
''' A control that builds a four-level tree from a DataTable of classes and turns each node
''' selection into filter values that callers read through read-only properties. The levels are
''' ID_he, Khoa_hoc, ID_chuyen_nganh and class rows. Load_TreeView must run first: it fetches the
''' rows into dtLop, builds the nodes through TreeView_Lop and fills the search autocomplete. Each
''' node's Tag holds its ancestors' keys joined with "#". trvLop_AfterSelect uses the number of
''' parts in that Tag to tell the depth, rescans dtLop to fill the m-fields, then raises
''' TreeNodeSelected_. FocusANode lets typed text select a class node, which goes through the same
''' handler.
''' </summary>
Public Class TreeViewLop
    Dim mdtLop As DataTable
    Dim mID_he As Integer = 0
    Dim mID_khoa As Integer = 0
    Dim mKhoa_hoc As Integer = 0
    Dim mNien_khoa As String = ""
    Dim mID_chuyen_nganh As Integer = 0
    Dim mID_lop_list As String = ""
    Dim mID_dt_list As String = ""
    ''' <summary>
    ''' Holds the node highlighted last so its colour can be reset on the next selection; it starts
    ''' as a detached node, so the first reset has no visible effect.
    ''' </summary>
    Dim mNode As New TreeNode
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Public Event TreeNodeSelected_()
    Private Sub trvLop_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvLop.AfterSelect
        If e.Node Is Nothing Then Exit Sub
        Dim strTags As String()
        ' The part count tells the depth: one part for an ID_he node, two for Khoa_hoc, three for
        ' ID_chuyen_nganh and five for a class leaf, as written in TreeView_Lop.
        strTags = Split(e.Node.Tag, "#")
        mNode.BackColor = trvLop.BackColor
        mNode = e.Node
        mNode.BackColor = Color.DeepSkyBlue
        ' mNode is now e.Node, so this colour replaces the DeepSkyBlue set just above.
        e.Node.BackColor = Color.FromArgb(100, 0, 102, 204)
        ' An empty Tag yields zero parts; mID_he then keeps its previous value and the scan below
        ' uses it.
        If strTags.Length <= 1 Then
            If strTags.Length = 1 Then
                mID_he = CInt(strTags(0))
            End If
            mKhoa_hoc = 0 : mID_chuyen_nganh = 0 : mID_dt_list = "" : mID_lop_list = ""
            ' Collects every class under the chosen ID_he; mNien_khoa ends up with the value from
            ' the last matching row.
            For i As Integer = 0 To dtLop.Rows.Count - 1
                If CDbl(dtLop.Rows(i)("ID_he").ToString) = mID_he Then
                    mNien_khoa = dtLop.Rows(i)("Nien_khoa").ToString
                    mID_lop_list &= dtLop.Rows(i)("ID_lop").ToString & ","
                    ' Wrapping both sides in commas matches whole entries only; for a list "12,3,"
                    ' and ID 2, ",12,3," does not contain ",2,", so 2 is added.
                    If InStr("," & mID_dt_list, "," & dtLop.Rows(i)("ID_dt").ToString & ",") <= 0 Then
                        mID_dt_list &= dtLop.Rows(i)("ID_dt").ToString & ","
                    End If
                End If
            Next
            If mID_lop_list <> "" Then
                ' Drops the trailing comma, e.g. "5,7," becomes "5,7".
                mID_lop_list = Mid(mID_lop_list, 1, Len(mID_lop_list) - 1)
            End If
        ElseIf strTags.Length <= 2 Then
            If strTags.Length >= 1 Then
                mID_he = CInt(strTags(0))
            End If
            If strTags.Length >= 2 Then
                mKhoa_hoc = CInt(strTags(1))
            End If
            mID_chuyen_nganh = 0
            mID_dt_list = ""
            mID_lop_list = ""
            For i As Integer = 0 To dtLop.Rows.Count - 1
                ' Khoa_hoc is compared as a late-bound Object against the Integer field.
                If CDbl(dtLop.Rows(i)("ID_he").ToString) = mID_he And dtLop.Rows(i)("Khoa_hoc") = mKhoa_hoc Then
                    mNien_khoa = dtLop.Rows(i)("Nien_khoa").ToString
                    mID_lop_list &= dtLop.Rows(i)("ID_lop").ToString & ","
                    If InStr("," & mID_dt_list, "," & dtLop.Rows(i)("ID_dt").ToString & ",") <= 0 Then
                        mID_dt_list &= dtLop.Rows(i)("ID_dt").ToString & ","
                    End If
                End If
            Next
            If mID_lop_list <> "" Then
                mID_lop_list = Mid(mID_lop_list, 1, Len(mID_lop_list) - 1)
            End If
        ElseIf strTags.Length <= 3 Then
            mID_he = CInt(strTags(0))
            mKhoa_hoc = CInt(strTags(1))
            mID_chuyen_nganh = CInt(strTags(2))
            mID_lop_list = ""
            mID_dt_list = ""
            For i As Integer = 0 To dtLop.Rows.Count - 1
                If CDbl(dtLop.Rows(i)("ID_he").ToString) = mID_he And CDbl(dtLop.Rows(i)("Khoa_hoc").ToString) = mKhoa_hoc And CDbl(dtLop.Rows(i)("ID_chuyen_nganh").ToString) = mID_chuyen_nganh Then
                    mNien_khoa = dtLop.Rows(i)("Nien_khoa").ToString
                    mID_lop_list &= dtLop.Rows(i)("ID_lop").ToString & ","
                    If InStr("," & mID_dt_list, "," & dtLop.Rows(i)("ID_dt").ToString & ",") <= 0 Then
                        mID_dt_list &= dtLop.Rows(i)("ID_dt").ToString & ","
                    End If
                End If
            Next
            If mID_lop_list <> "" Then
                mID_lop_list = Mid(mID_lop_list, 1, Len(mID_lop_list) - 1)
            End If
        Else
            mID_lop_list = strTags(3).ToString
            mID_dt_list = strTags(4).ToString
            For i As Integer = 0 To dtLop.Rows.Count - 1
                If dtLop.Rows(i)("ID_lop").ToString = strTags(3).ToString Then
                    mNien_khoa = dtLop.Rows(i)("Nien_khoa").ToString
                    mID_he = CInt(dtLop.Rows(i)("ID_he").ToString)
                    mKhoa_hoc = CInt(dtLop.Rows(i)("Khoa_hoc").ToString)
                    mID_chuyen_nganh = CInt(dtLop.Rows(i)("ID_chuyen_nganh").ToString)
                End If
            Next
        End If
        ' Only the scanning branches leave a trailing comma on the ID_dt list; the leaf value came
        ' from the Tag without one.
        If strTags.Length <= 3 AndAlso mID_dt_list <> "" Then mID_dt_list = Mid(mID_dt_list, 1, Len(mID_dt_list) - 1)
        ' Raised after every field is set, so handlers read values that agree with each other.
        RaiseEvent TreeNodeSelected_()
    End Sub
    Public Sub Load_TreeView()
        If trvLop Is Nothing Then Exit Sub
        ' The list starts with "0" so it is never empty; for accessible IDs 4 and 9 it becomes
        ' "0,4,9".
        Dim ID_lop_list As String = "0"
        For i As Integer = 0 To gobjUser.LopAaccess.Count - 1
            ID_lop_list &= "," & gobjUser.LopAaccess.UsersLopAcess(i).ToString
        Next
        Dim dblop As New ESS.BLL.BLL.Lop_BLL(ID_lop_list, -1, -1, 1)
        dtLop = dblop.Danh_sach_lop_dang_hoc()
        TreeView_Lop(trvLop, dtLop)
        ' Every class name in dtLop becomes an autocomplete suggestion for the search box.
        Dim Items As New AutoCompleteStringCollection
        For i As Integer = 0 To dtLop.Rows.Count - 1
            Dim item As String = dtLop.Rows(i).Item("Ten_lop") 'thêm item muốn gợi ý.!
            Items.Add(item)
        Next
        txtTimKiem.AutoCompleteCustomSource = Items
    End Sub
    ''' <summary>
    ''' Change detection compares each row with the one before it, so rows must arrive grouped by
    ''' ID_he, then Khoa_hoc, then ID_chuyen_nganh; a key that comes back later in the table gets a
    ''' second node. The keys start at 0, so the first row opens new nodes unless its key is 0.
    ''' </summary>
    Private Sub TreeView_Lop(ByVal trvLop As TreeView, ByVal dtLop As DataTable, Optional ByVal SelectAll As Boolean = False)
        trvLop.Nodes.Clear()
        Dim recN, recK, recCh As Integer
        recN = 0 : recK = 0 : recCh = 0
        Dim nodeIDkhoa, nodeKhoaHoc As Integer
        nodeIDkhoa = -1 : nodeKhoaHoc = -1
        Dim Result As Boolean = False
        Dim nodeNganh As Integer = -1
        Dim nodeLop As Integer = -1
        Dim nodeKhoa As TreeNode = Nothing
        For Each dr As DataRow In dtLop.Rows
            ' A new ID_he starts a new top node and resets the Khoa_hoc index and key, so the next
            ' check always adds a child.
            If recN <> dr("ID_he") Then
                nodeIDkhoa = nodeIDkhoa + 1
                trvLop.Nodes.Add("Trình độ: " & dr("Ten_he"))
                trvLop.Nodes(nodeIDkhoa).Tag = dr("ID_he")
                trvLop.Nodes(nodeIDkhoa).ImageIndex = 0
                trvLop.Nodes(nodeIDkhoa).SelectedImageIndex = 1
                trvLop.Nodes(nodeIDkhoa).Expand()
                nodeKhoaHoc = -1 : recK = 0
            End If
            If recK <> dr("Khoa_hoc") Then
                nodeKhoaHoc = nodeKhoaHoc + 1
                trvLop.Nodes(nodeIDkhoa).Nodes.Add("Khoá: " & dr("Khoa_hoc"))
                trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Tag = dr("ID_he") & "#" & dr("Khoa_hoc")
                trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).ImageIndex = 4
                trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).SelectedImageIndex = 5
                ' Resetting the ID_chuyen_nganh key to 0 forces a new node even when the value
                ' matches the last group's.
                nodeNganh = -1
                recCh = 0
            End If
            If recCh <> dr("ID_chuyen_nganh") Then
                nodeNganh += 1
                trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes.Add("Nghề: " & dr("Chuyen_nganh"))
                trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes(nodeNganh).Tag = dr("ID_he") & "#" & dr("Khoa_hoc") & "#" & dr("ID_chuyen_nganh")
                trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes(nodeNganh).ImageIndex = 6
                trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes(nodeNganh).SelectedImageIndex = 7
                ' The class index starts at 0, not -1, because it is incremented after each add.
                nodeLop = 0
            End If
            trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes(nodeNganh).Nodes.Add(dr("Ten_lop"))
            ' Five parts; the last two feed the leaf branch of trvLop_AfterSelect.
            trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes(nodeNganh).Nodes(nodeLop).Tag = dr("ID_he") & "#" & dr("Khoa_hoc") & "#" & dr("ID_chuyen_nganh") & "#" & dr("ID_lop") & "#" & dr("ID_dt")
            trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes(nodeNganh).Nodes(nodeLop).ImageIndex = 8
            trvLop.Nodes(nodeIDkhoa).Nodes(nodeKhoaHoc).Nodes(nodeNganh).Nodes(nodeLop).SelectedImageIndex = 8
            nodeLop += 1
            ' Remembers this row's keys for comparison with the next row.
            recN = dr("ID_he")
            recK = dr("khoa_hoc")
            recCh = dr("ID_chuyen_nganh")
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
    Public ReadOnly Property Nien_khoa() As String
        Get
            Return mNien_khoa
        End Get
    End Property
    Public ReadOnly Property ID_lop_list() As String
        Get
            Return mID_lop_list
        End Get
    End Property
    Public ReadOnly Property ID_dt_list() As String
        Get
            Return mID_dt_list
        End Get
    End Property

    ''' <summary>
    ''' Builds a caption from the selected node's path, split on the default "\" separator.
    ''' </summary>
    Public ReadOnly Property Tieu_de() As String
        Get
            Dim strTieu_de As String = ""
            If trvLop.SelectedNode Is Nothing Then Return strTieu_de
            Dim strTags As String() = Split(trvLop.SelectedNode.FullPath, "\")
            ' For a leaf path "A\B\C\D" the loop adds "A, B, C, " and the result is "A, B, C, Lớp:
            ' D".
            If strTags.Length > 3 Then
                For i As Integer = 0 To strTags.Length - 2
                    strTieu_de &= strTags(i) & ", "
                Next
                strTieu_de &= "Lớp: " & strTags(3)
            Else
                For i As Integer = 0 To strTags.Length - 1
                    strTieu_de &= strTags(i) & ", "
                Next
                If strTieu_de <> "" Then
                    ' Removes the final ", " left by the loop, e.g. "A, B, " becomes "A, B".
                    strTieu_de = Mid(strTieu_de, 1, Len(strTieu_de) - 2)
                End If
            End If
            Return strTieu_de
        End Get
    End Property
    Private Sub txtTimKiem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTimKiem.KeyDown
        ' Enter runs the same search as the button.
        If e.KeyCode = Keys.Enter Then
            btnSearch_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        FocusANode(txtTimKiem.Text.Trim)
    End Sub
    ''' <summary>
    ''' Walks exactly four levels and selects each class node whose text equals tenLop. Each
    ''' assignment fires AfterSelect, so when several nodes match, the last one stays selected.
    ''' </summary>
    Public Sub FocusANode(ByVal tenLop As String)
        Try
            Dim strs As TreeNode() = trvLop.Nodes.Find(tenLop, True)
            For Each tnRoot As TreeNode In trvLop.Nodes
                For Each tnHe As TreeNode In tnRoot.Nodes
                    For Each tnKhoa As TreeNode In tnHe.Nodes
                        For Each tnLop As TreeNode In tnKhoa.Nodes
                            If tnLop.Text = tenLop Then
                                trvLop.SelectedNode = tnLop
                            End If
                        Next
                    Next
                Next
            Next
        Catch ex As Exception
            ' Any error is shown to the user instead of being passed on.
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
