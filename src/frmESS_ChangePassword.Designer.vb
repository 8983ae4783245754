<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ChangePassword
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblOld = New System.Windows.Forms.Label
        Me.lblNew = New System.Windows.Forms.Label
        Me.lblConfirm = New System.Windows.Forms.Label
        Me.txtOld = New System.Windows.Forms.TextBox
        Me.txtNew = New System.Windows.Forms.TextBox
        Me.txtConfirm = New System.Windows.Forms.TextBox
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        Me.lblOld.AutoSize = True
        Me.lblOld.Location = New System.Drawing.Point(20, 24)
        Me.lblOld.Text = "Mật khẩu cũ"
        Me.lblNew.AutoSize = True
        Me.lblNew.Location = New System.Drawing.Point(20, 58)
        Me.lblNew.Text = "Mật khẩu mới"
        Me.lblConfirm.AutoSize = True
        Me.lblConfirm.Location = New System.Drawing.Point(20, 92)
        Me.lblConfirm.Text = "Nhập lại mật khẩu mới"
        Me.txtOld.Location = New System.Drawing.Point(170, 20)
        Me.txtOld.Name = "txtOld"
        Me.txtOld.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOld.Size = New System.Drawing.Size(200, 20)
        Me.txtNew.Location = New System.Drawing.Point(170, 54)
        Me.txtNew.Name = "txtNew"
        Me.txtNew.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNew.Size = New System.Drawing.Size(200, 20)
        Me.txtConfirm.Location = New System.Drawing.Point(170, 88)
        Me.txtConfirm.Name = "txtConfirm"
        Me.txtConfirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirm.Size = New System.Drawing.Size(200, 20)
        Me.cmdSave.Location = New System.Drawing.Point(170, 124)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(95, 28)
        Me.cmdSave.Text = "Lưu"
        Me.ClientSize = New System.Drawing.Size(400, 170)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblOld, Me.lblNew, Me.lblConfirm, Me.txtOld, Me.txtNew, Me.txtConfirm, Me.cmdSave})
        Me.Name = "frmESS_ChangePassword"
        Me.Text = "ĐỔI MẬT KHẨU"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblOld As System.Windows.Forms.Label
    Friend WithEvents lblNew As System.Windows.Forms.Label
    Friend WithEvents lblConfirm As System.Windows.Forms.Label
    Friend WithEvents txtOld As System.Windows.Forms.TextBox
    Friend WithEvents txtNew As System.Windows.Forms.TextBox
    Friend WithEvents txtConfirm As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
End Class
