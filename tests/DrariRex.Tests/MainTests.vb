Imports DrariRex
Imports ESS.Machine

Public Class MainTests
    ' Opens the main window and answers its login with the seeded account.
    Public Shared Function OpenMain() As frmESS_Main
        Gui.OnTick = Sub(f)
                         If TypeOf f Is frmESS_Login AndAlso f.Tag Is Nothing Then
                             Ctl(f, "txtUserName").Text = "admin"
                             Ctl(f, "txtPassword").Text = "admin"
                             CType(f, frmESS_Login).cmdLogin.PerformClick()
                         End If
                     End Sub
        Dim main As New frmESS_Main
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ' Clicks the ribbon button of a permission and returns the screen it opened.
    Public Shared Function OpenScreen(ByVal main As frmESS_Main, ByVal caption As String) As Form
        Dim btn As Button = FindButtons(main.RibMain).First(Function(b) b.Text = caption)
        Dim tab As Control = btn
        While Not TypeOf tab Is TabPage
            tab = tab.Parent
        End While
        CType(tab.Parent, TabControl).SelectedTab = CType(tab, TabPage)
        Application.DoEvents()
        btn.PerformClick()
        Application.DoEvents()
        Return If(main.ActiveMdiChild, main.MdiChildren.Last)
    End Function

    Private Shared Iterator Function FindButtons(ByVal c As Control) As IEnumerable(Of Button)
        For Each child As Control In c.Controls
            If TypeOf child Is Button Then Yield CType(child, Button)
            For Each b As Button In FindButtons(child)
                Yield b
            Next
        Next
    End Function

    <Fact>
    Public Sub MenuIsBuiltFromThePermissionsAndOpensAScreen()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Assert.True(main.Visible)
                    Dim inGroup = Function(g As Integer) Enumerable.Range(0, gobjUser.Quyen.Count).Count(Function(i) gobjUser.Quyen.Quyen(i).ID_nhom_quyen = g)
                    Assert.Equal(inGroup(8), main.ribSinhVienNhapTruong.Groups(0).ItemLinks.Count)
                    Assert.Equal(inGroup(3), main.RibHoSoSinhVien.Groups(0).ItemLinks.Count)
                    Assert.Equal(inGroup(8), main.mnuSinhVienNhapTruong.ItemLinks.Count)
                    Dim frm As Form = OpenScreen(main, "Quản lý lớp")
                    Assert.IsType(Of frmESS_LopList)(frm)
                    Assert.Equal("QUẢN LÝ LỚP", frm.Text)
                    Assert.Equal(11223, frm.Tag)
                    Assert.IsType(Of frmESS_TongHopCacKhoanNop_NhapHoc)(OpenScreen(main, "Tổng hợp các khoản nộp bước nhập học"))
                End Sub)
    End Sub

    <Fact>
    Public Sub SkinChooserListsTheSkinsAndTicksTheActiveOne()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim menu As DevExpress.XtraBars.BarSubItem = main.GetType.GetProperty("mnuPainStyle", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main)
                    Assert.Equal(DevExpress.Skins.SkinManager.Default.Skins.Count, menu.ItemLinks.Count)
                    Dim item As DevExpress.XtraBars.BarCheckItem = menu.ItemLinks(1).Item
                    DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(item.Caption)
                    main.GetType.GetMethod("mnuPainStyle_Popup", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main, {Nothing, EventArgs.Empty})
                    Assert.True(item.Checked)
                    Assert.False(CType(menu.ItemLinks(0).Item, DevExpress.XtraBars.BarCheckItem).Checked)
                End Sub)
    End Sub

    <Fact>
    Public Sub OpenedScreenGetsRowNumbersAndClosingLogsTheLogout()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim frm As Form = OpenScreen(main, "Đổi password")
                    Assert.IsType(Of frmESS_ChangePassword)(frm)
                    frm = OpenScreen(main, "Quản lý lớp")
                    Assert.Same(main._gridView1, CType(Ctl(frm, "grcDanhSach"), DevExpress.XtraGrid.GridControl).MainView)
                    Assert.Equal(40, main._gridView1.IndicatorWidth)
                    Dim view As Object = main._gridView1
                    OpenScreen(main, "Quản lý lớp")
                    Assert.Same(view, main._gridView1)
                    Assert.Equal(2, main.MdiChildren.Length)
                    Dim before As Integer = UDB.ExecuteScalarP("SELECT COUNT(*) FROM SYS_NhatKy WHERE Noi_dung LIKE '%đăng xuất%'")
                    main.Close()
                    Assert.Equal(before + 1, CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM SYS_NhatKy WHERE Noi_dung LIKE '%đăng xuất%'")))
                End Sub)
    End Sub

    <Fact>
    Public Sub VersionGateStopsOnlyForANewerRequiredVersion()
        Try
            Assert.Equal("0", UCheckVersion())
            UDB.ExecuteP("INSERT INTO SYS_PhienBan(Phien_ban, Bat_buoc) VALUES('9.0.0', 1)")
            Assert.Equal("1", UCheckVersion())
        Finally
            UDB.ExecuteP("DELETE FROM SYS_PhienBan WHERE Phien_ban = '9.0.0'")
        End Try
    End Sub

    <Fact>
    Public Sub ReportHeaderIsSavedPerUserAndLoaded()
        Gui.Run(Sub()
                    OpenMain().Close()
                    Dim frm As New frmESS_TieuDeBaoCao(gobjUser)
                    frm.Show()
                    Ctl(frm, "txtTen_truong").Text = "TRƯỜNG THỬ"
                    frm.cmdSave.PerformClick()
                    gTieu_de_ten_truong = ""
                    GetReportHeader()
                    Assert.Equal("TRƯỜNG THỬ", gTieu_de_ten_truong)
                    UDB.ExecuteP("DELETE FROM SYS_TieuDeBaoCao WHERE UserID = @p0", gobjUser.UserID)
                End Sub)
    End Sub

    <Fact>
    Public Sub ThoatOnTheLoginEndsTheProgramQuietly()
        Gui.Run(Sub()
                    Gui.OnTick = Sub(f)
                                     If TypeOf f Is frmESS_Login AndAlso f.Visible Then CType(f, frmESS_Login).cmdExit.PerformClick()
                                 End Sub
                    Dim main As New frmESS_Main
                    Application.Run(main)
                    Assert.True(main.IsDisposed)
                End Sub)
    End Sub
End Class
