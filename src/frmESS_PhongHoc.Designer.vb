<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_PhongHoc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbCo_so = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNha = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbTang = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSo_phong = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSuc_chua = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtThiet_bi = New System.Windows.Forms.TextBox()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Cơ sở:"
        '
        'cmbCo_so
        '
        Me.cmbCo_so.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCo_so.Location = New System.Drawing.Point(118, 12)
        Me.cmbCo_so.Name = "cmbCo_so"
        Me.cmbCo_so.Size = New System.Drawing.Size(250, 21)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Nhà:"
        '
        'cmbNha
        '
        Me.cmbNha.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNha.Location = New System.Drawing.Point(118, 40)
        Me.cmbNha.Name = "cmbNha"
        Me.cmbNha.Size = New System.Drawing.Size(250, 21)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Tầng:"
        '
        'cmbTang
        '
        Me.cmbTang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTang.Location = New System.Drawing.Point(118, 68)
        Me.cmbTang.Name = "cmbTang"
        Me.cmbTang.Size = New System.Drawing.Size(250, 21)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Số phòng:"
        '
        'txtSo_phong
        '
        Me.txtSo_phong.Location = New System.Drawing.Point(118, 96)
        Me.txtSo_phong.MaxLength = 20
        Me.txtSo_phong.Name = "txtSo_phong"
        Me.txtSo_phong.Size = New System.Drawing.Size(120, 20)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "Sức chứa:"
        '
        'txtSuc_chua
        '
        Me.txtSuc_chua.Location = New System.Drawing.Point(118, 122)
        Me.txtSuc_chua.Name = "txtSuc_chua"
        Me.txtSuc_chua.Size = New System.Drawing.Size(60, 20)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Thiết bị:"
        '
        'txtThiet_bi
        '
        Me.txtThiet_bi.Location = New System.Drawing.Point(118, 148)
        Me.txtThiet_bi.MaxLength = 200
        Me.txtThiet_bi.Name = "txtThiet_bi"
        Me.txtThiet_bi.Size = New System.Drawing.Size(250, 20)
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(198, 184)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 26)
        Me.cmdSave.Text = "Lưu"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(288, 184)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 26)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_PhongHoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 222)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbCo_so)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNha)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbTang)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSo_phong)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtSuc_chua)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtThiet_bi)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmESS_PhongHoc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PHÒNG KÝ TÚC XÁ"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbCo_so As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNha As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbTang As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSo_phong As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSuc_chua As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtThiet_bi As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
