Imports DrariRex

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
        Return main.ActiveMdiChild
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
                End Sub)
    End Sub
End Class
