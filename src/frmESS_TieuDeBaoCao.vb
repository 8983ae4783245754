Imports ESS.Machine

''' <summary>
''' Edits the report header texts of a user, which GetReportHeader loads into gTieu_de_*.
''' </summary>
Public Class frmESS_TieuDeBaoCao
    Inherits DevExpress.XtraEditors.XtraForm

    Private Shared ReadOnly Fields As String() = {"Ten_bo", "Ten_truong", "Noi_ki", "Chuc_danh1", "Nguoi_ki1", "Chuc_danh2", "Nguoi_ki2", "Chuc_danh3", "Nguoi_ki3", "Chuc_danh4", "Nguoi_ki4"}
    Private Shared ReadOnly Captions As String() = {"Tên bộ", "Tên trường", "Nơi kí", "Chức danh 1", "Người kí 1", "Chức danh 2", "Người kí 2", "Chức danh 3", "Người kí 3", "Chức danh 4", "Người kí 4"}
    Private ReadOnly mUser As ESS.Entity.Entity.Users
    Private ReadOnly mText As New Dictionary(Of String, TextBox)
    Friend WithEvents cmdSave As New DevExpress.XtraEditors.SimpleButton

    Public Sub New(ByVal user As ESS.Entity.Entity.Users)
        mUser = user
        Me.Name = "frmESS_TieuDeBaoCao"
        Me.Text = "TIÊU ĐỀ BÁO CÁO"
        Me.ClientSize = New Size(520, 60 + Fields.Length * 30)
        For i As Integer = 0 To Fields.Length - 1
            Me.Controls.Add(New Label With {.Text = Captions(i), .Location = New Point(20, 20 + i * 30), .AutoSize = True})
            Dim t As New TextBox With {.Name = "txt" & Fields(i), .Location = New Point(140, 16 + i * 30), .Width = 350}
            mText(Fields(i)) = t
            Me.Controls.Add(t)
        Next
        cmdSave.Name = "cmdSave"
        cmdSave.Text = "Lưu"
        cmdSave.Location = New Point(140, 20 + Fields.Length * 30)
        Me.Controls.Add(cmdSave)
    End Sub

    Private Sub frmESS_TieuDeBaoCao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
        GetReportHeader()
        Dim values As String() = {gTieu_de_ten_bo, gTieu_de_ten_truong, gTieu_de_noi_ki, gTieu_de_chuc_danh1, gTieu_de_nguoi_ki1, gTieu_de_chuc_danh2, gTieu_de_nguoi_ki2, gTieu_de_chuc_danh3, gTieu_de_nguoi_ki3, gTieu_de_chuc_danh4, gTieu_de_nguoi_ki4}
        For i As Integer = 0 To Fields.Length - 1
            mText(Fields(i)).Text = values(i)
        Next
    End Sub

    ' Saves the texts as the user's own header.
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Dim args As New List(Of Object) From {mUser.UserID}
            args.AddRange(Fields.Select(Function(f) CObj(mText(f).Text)))
            UDB.ExecuteP("DELETE FROM SYS_TieuDeBaoCao WHERE UserID = @p0", mUser.UserID)
            UDB.ExecuteP("INSERT INTO SYS_TieuDeBaoCao(UserID, " & String.Join(", ", Fields) & ") VALUES(" & String.Join(", ", Enumerable.Range(0, Fields.Length + 1).Select(Function(i) "@p" & i)) & ")", args.ToArray)
            GetReportHeader()
            Thongbao("Lưu thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
