Imports System.Reflection
Imports DrariRex
Imports ESS.Machine
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>Conduct scores and scholarships (issue 10).</summary>
Public Class scoresTests
    Private Shared Sub Login(ByVal functionID As String)
        Dim frm As New frmESS_Login
        frm.Show()
        Ctl(frm, "txtUserName").Text = "admin"
        Ctl(frm, "txtPassword").Text = "admin"
        frm.cmdLogin.PerformClick()
        gFunctionID = functionID
    End Sub

    Private Shared Sub Click(ByVal f As Form, ByVal name As String)
        CType(Ctl(f, name), Button).PerformClick()
        Application.DoEvents()
        If Failure IsNot Nothing Then
            Dim ex As Exception = Failure
            Failure = Nothing
            Throw New Exception("dialog: " & ex.ToString, ex)
        End If
    End Sub

    Private Shared Function Combo(ByVal f As Form, ByVal name As String) As ComboBox
        Return CType(Ctl(f, name), ComboBox)
    End Function

    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray p() As Object) As Object
        Return UDB.ExecuteScalarP(sql, p)
    End Function

    ' A Friend member of a screen (its grid views are not controls).
    Private Shared Function Member(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType.GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(o)
    End Function

    ' Selects the class in the screen's class tree, as a click on its node does.
    Private Shared Sub ChonLop(ByVal f As Form, ByVal tree As String, ByVal ID_lop As Integer)
        Dim tv As TreeView = f.Controls.Find(tree, True)(0).Controls.Find("trvLop", True).OfType(Of TreeView).First
        Dim all As New List(Of TreeNode)
        Dim walk As Action(Of TreeNodeCollection) = Sub(ns)
                                                        For Each n As TreeNode In ns
                                                            all.Add(n)
                                                            walk(n.Nodes)
                                                        Next
                                                    End Sub
        walk(tv.Nodes)
        tv.SelectedNode = all.First(Function(n) n.Tag IsNot Nothing AndAlso n.Tag.ToString.Split("#"c).Length = 5 AndAlso n.Tag.ToString.Split("#"c)(3) = ID_lop.ToString)
        Application.DoEvents()
    End Sub

    Private Shared Dialogs As New Dictionary(Of Type, Action(Of Form))
    Private Shared Reports As New List(Of XtraReport)
    Private Shared Failure As Exception
    Private Shared Sub Answer(Of T As Form)(ByVal steps As Action(Of T))
        Dialogs(GetType(T)) = Sub(f) steps(CType(f, T))
    End Sub
    Private Shared Sub Watch()
        Reports.Clear()
        Dialogs.Clear()
        Failure = Nothing
        Gui.Answer = DialogResult.Yes
        RemoveHandler Application.ThreadException, AddressOf OnThreadException
        AddHandler Application.ThreadException, AddressOf OnThreadException
        Dim seen As New HashSet(Of Form)
        Gui.OnTick = Sub(f)
                         If Not f.Visible OrElse seen.Contains(f) Then Return
                         If TypeOf f Is DevExpress.XtraPrinting.Preview.PrintPreviewFormEx Then
                             seen.Add(f)
                             Reports.Add(CType(f, DevExpress.XtraPrinting.Preview.PrintPreviewFormEx).Report)
                             f.Close()
                         ElseIf Dialogs.ContainsKey(f.GetType) Then
                             seen.Add(f)
                             Dim act As Action(Of Form) = Dialogs(f.GetType)
                             Dialogs.Remove(f.GetType)
                             f.BeginInvoke(Sub()
                                               Try
                                                   act(f)
                                               Catch ex As Exception
                                                   Failure = ex
                                                   f.Close()
                                               End Try
                                           End Sub)
                         End If
                     End Sub
    End Sub

    Private Shared Sub OnThreadException(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Failure = e.Exception
    End Sub

    ' Lets the screen run until the condition holds (a preview shown by Show, a closed dialog).
    Private Shared Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim t As Date = Now.AddSeconds(10)
        While Not cond() AndAlso Now < t AndAlso Failure Is Nothing
            Application.DoEvents()
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                If TypeOf f Is DevExpress.XtraPrinting.Preview.PrintPreviewFormEx AndAlso f.Visible AndAlso Not Reports.Contains(CType(f, DevExpress.XtraPrinting.Preview.PrintPreviewFormEx).Report) Then
                    Reports.Add(CType(f, DevExpress.XtraPrinting.Preview.PrintPreviewFormEx).Report)
                    f.Close()
                End If
            Next
            Threading.Thread.Sleep(20)
        End While
        If Failure IsNot Nothing Then Throw New Exception("screen: " & Failure.ToString, Failure)
    End Sub

    Private Shared Function ReportText(ByVal rpt As XtraReport) As String
        If rpt.Pages Is Nothing Then rpt.CreateDocument()
        Return String.Join(" ", rpt.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text))
    End Function

    ' Types a conduct score into the entry grid for the student.
    Private Shared Sub NhapDiem(ByVal f As Form, ByVal Ma_sv As String, ByVal diem As String)
        Dim g As DataGridView = CType(Ctl(f, "grdDanhSach"), DataGridView)
        Dim row As DataGridViewRow = g.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("colMa_sv").Value.ToString = Ma_sv)
        g.CurrentCell = row.Cells("colDiem")
        g.BeginEdit(True)
        g.EditingControl.Text = diem
        g.EndEdit()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TermConductIsEnteredSummedUpPrintedAndExported()
        Gui.Run(Sub()
                    Login("112311")
                    UDB.ExecuteP("DELETE FROM MARK_DiemRenLuyen WHERE ID_sv IN (1, 2, 3)")
                    Watch()
                    Dim f As New frmESS_DiemRenLuyen
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 1
                    Combo(f, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(f, "trvLop", 1)
                    ' A score out of 0..100 is refused and nothing is stored.
                    NhapDiem(f, "26CD001", "120")
                    Click(f, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("từ 0 đến 100"))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM MARK_DiemRenLuyen WHERE ID_sv IN (1, 2, 3)")))
                    NhapDiem(f, "26CD001", "92")
                    NhapDiem(f, "26CD002", "81")
                    NhapDiem(f, "26CD003", "45")
                    Click(f, "cmdSave")
                    Assert.Equal(92.0, CDbl(Scalar("SELECT Diem FROM MARK_DiemRenLuyen WHERE ID_sv = 1 AND Hoc_ky = 1 AND Nam_hoc = '2026-2027'")))
                    Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM MARK_DiemRenLuyen WHERE ID_sv IN (1, 2, 3)")))
                    f.Close()

                    ' The term summary lists them with their band, prints and exports.
                    gFunctionID = "11251"
                    Dim k As New frmESS_DiemRenLuyenKy
                    k.Show()
                    Combo(k, "cmbHoc_ky").SelectedValue = 1
                    Combo(k, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(k, "trvLop", 1)
                    Click(k, "cmdTongHop")
                    Dim dv As DataView = CType(Member(k, "grvDanhSach"), GridView).DataSource
                    Assert.Equal(3, dv.Count)
                    Assert.Equal("Xuất sắc", dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "26CD001")("Xep_loai"))
                    Assert.Equal("Yếu", dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "26CD003")("Xep_loai"))
                    Click(k, "cmdPrint")
                    WaitFor(Function() Reports.Count > 0)
                    Assert.Contains("Nguyễn Minh Anh", ReportText(Reports.Last))
                    ' Per class of a level: CD26CNTT1 has one student in each of XS, Tốt and Yếu.
                    Combo(k, "cbxHe").SelectedValue = 29
                    Click(k, "btnTongHopTT")
                    WaitFor(Function() Reports.Count > 1)
                    Dim byClass As DataView = CType(Reports.Last.DataSource, DataView)
                    Dim cls As DataRowView = byClass.Cast(Of DataRowView).First(Function(r) r("Ma_lop").ToString = "CD26CNTT1")
                    Assert.Equal(3, CInt(cls("So_luong")))
                    Assert.Equal(1, CInt(cls("SX")))
                    Assert.Equal(1, CInt(cls("Tot")))
                    Assert.Equal(1, CInt(cls("Yeu")))
                End Sub)
    End Sub
    <Fact>
    Public Sub CourseConductIsSummedUpAndTheStudentSheetPrinted()
        Gui.Run(Sub()
                    Login("112311")
                    UDB.ExecuteP("DELETE FROM MARK_DiemRenLuyen WHERE ID_sv IN (6, 7) AND Nam_hoc = '2026-2027'")
                    Watch()
                    ' A score of the second school year of the course, entered on the entry screen.
                    Dim f As New frmESS_DiemRenLuyen
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 1
                    Combo(f, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(f, "trvLop", 3)
                    NhapDiem(f, "25CN001", "70")
                    Click(f, "cmdSave")
                    f.Close()

                    gFunctionID = "11253"
                    Dim k As New frmESS_DiemRenLuyenToanKhoa
                    k.Show()
                    Click(k, "cmdPrint")
                    Assert.Empty(Reports)
                    ChonLop(k, "trvLop", 3)
                    Click(k, "cmdTongHop")
                    Dim view As GridView = CType(Member(k, "grvDanhSach"), GridView)
                    Dim dv As DataView = view.DataSource
                    Dim sv As DataRowView = dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "25CN001")
                    Assert.Equal(86.5, CDbl(sv("Tong_diem_nam1")))
                    Assert.Equal(70.0, CDbl(sv("Tong_diem_nam2")))
                    Assert.Equal(78.25, CDbl(sv("Tong_diem")))
                    Assert.Equal("Khá", sv("Xep_loai"))
                    Click(k, "cmdPrint")
                    WaitFor(Function() Reports.Count > 0)
                    Assert.Contains("Võ Thanh Tùng", ReportText(Reports.Last))
                    ' The sheet of the focused student: one row per school year of the course.
                    Dim grid As DataGridView = view.GridControl.Controls.OfType(Of DataGridView).First
                    grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CType(r.DataBoundItem, DataRowView)("Ma_sv").ToString = "25CN001").Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                    Application.DoEvents()
                    Click(k, "btnRLToanKhoa")
                    WaitFor(Function() Reports.Count > 1)
                    Dim sheet As DataTable = CType(Reports.Last.DataSource, DataTable)
                    Assert.Equal(3, sheet.Rows.Count)
                    Assert.Equal(70.0, CDbl(sheet.Rows(1)("Diem_HK1")))
                    Assert.Contains("Võ Thanh Tùng", ReportText(Reports.Last))
                End Sub)
    End Sub

    <Fact>
    Public Sub YearConductAndConductStatisticsArePrinted()
        Gui.Run(Sub()
                    Login("11252")
                    Watch()
                    Dim f As New frmESS_DiemRenLuyenNam
                    f.Show()
                    Combo(f, "cmbNam_hoc").SelectedValue = "2025-2026"
                    ChonLop(f, "trvLop", 3)
                    Click(f, "cmdTongHop")
                    Dim dt As DataTable = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    Dim huy As DataRow = dt.Select("Ma_sv = '25CN002'")(0)
                    Assert.Equal(68.5, CDbl(huy("Tong_diem")))
                    Click(f, "cmdPrint")
                    WaitFor(Function() Reports.Count > 0)
                    Dim pct As DataTable = CType(Reports.Last.DataSource, DataTable)
                    ' Term 2: one student Tốt (88), one TB khá (65).
                    Assert.Equal(1, CInt(pct.Rows(1)("SL_2")))
                    Assert.Equal(50.0, CDbl(pct.Rows(1)("XL_4")))
                    Click(f, "cmdPrintThu")
                    Assert.Contains(Messages, Function(m) m.Contains("chưa chọn sinh viên"))
                    huy("Chon") = True
                    Click(f, "cmdPrintThu")
                    WaitFor(Function() Reports.Count > 1)
                    Assert.Contains("Đặng Quốc Huy", ReportText(Reports.Last))
                    f.Close()

                    gFunctionID = "11250"
                    Dim t As New frmESS_ThongKeHTRenLuyen
                    t.Show()
                    Combo(t, "cmbHoc_ky").SelectedValue = 2
                    Combo(t, "cmbNam_hoc").SelectedValue = "2025-2026"
                    Click(t, "cmdTongHop")
                    Dim st As DataTable = CType(Ctl(t, "grdDanhSach"), DataGridView).DataSource
                    Dim dien As DataRow = st.Select("Ten_nganh = 'Điện công nghiệp'")(0)
                    Assert.Equal(2, CInt(dien("TongSV_Nganh")))
                    Assert.Equal(1, CInt(dien("TongSV_TBK")))
                    Click(t, "cmdPrint")
                    WaitFor(Function() Reports.Count > 2)
                    Assert.Contains("Điện công nghiệp", ReportText(Reports.Last))
                End Sub)
    End Sub
End Class
