''' <summary>
''' System parameters: the program versions (UCheckVersion stops a program older than a version
''' marked required) and the default report header (GetReportHeader takes it for users without
''' their own).
''' </summary>
Public Class frmESS_ThamSoHeThong
    Inherits System.Windows.Forms.Form

    Friend ReadOnly tabMain As New TabControl With {.Name = "tabMain", .Dock = DockStyle.Fill}
    Friend ReadOnly frmPhienBan As New PhienBan
    Friend ReadOnly frmTieuDe As New TieuDeMacDinh

    Friend Class PhienBan
        Inherits ESS.Catalogue.frmESS_DMBase
        Public Sub New()
            SetTable("PHIÊN BẢN CHƯƠNG TRÌNH", "SYS_PhienBan", "Phien_ban", "Ngay_phat_hanh DESC")
            AddField("Phien_ban", "Phiên bản (vd 1.0.0)", Kieu.Text, True)
            AddField("Ngay_phat_hanh", "Ngày phát hành", Kieu.Date)
            AddField("Bat_buoc", "Bắt buộc cập nhật", Kieu.Check)
        End Sub
    End Class

    Friend Class TieuDeMacDinh
        Inherits ESS.Catalogue.frmESS_DMBase
        Public Sub New()
            SetTable("TIÊU ĐỀ BÁO CÁO MẶC ĐỊNH", "SYS_TieuDeBaoCao", "UserID", "UserID")
            SetFixed("UserID", 0)
            AddField("Ten_bo", "Tên bộ", Kieu.Text)
            AddField("Ten_truong", "Tên trường", Kieu.Text)
            AddField("Noi_ki", "Nơi kí", Kieu.Text)
            For i As Integer = 1 To 4
                AddField("Chuc_danh" & i, "Chức danh " & i, Kieu.Text)
                AddField("Nguoi_ki" & i, "Người kí " & i, Kieu.Text)
            Next
        End Sub
    End Class

    Public Sub New()
        Me.Name = "frmESS_ThamSoHeThong"
        Me.Text = "THAM SỐ HỆ THỐNG"
        Me.ClientSize = New Size(930, 580)
        Me.Controls.Add(tabMain)
        For Each f As Form In New Form() {frmPhienBan, frmTieuDe}
            Dim page As New TabPage(f.Text)
            f.TopLevel = False
            f.FormBorderStyle = FormBorderStyle.None
            f.Dock = DockStyle.Fill
            page.Controls.Add(f)
            tabMain.TabPages.Add(page)
            f.Show()
        Next
    End Sub
End Class
