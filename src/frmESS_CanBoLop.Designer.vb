<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_CanBoLop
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
        Me.components = New System.ComponentModel.Container()
        Me.grdSinhVien = New System.Windows.Forms.DataGridView()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbChuc_danh = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbChuc_danh_kiem = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbNam_bat_dau = New System.Windows.Forms.ComboBox()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grdSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 20)
        Me.Label1.Text = "Sinh viên được chọn:"
        '
        'lblSo_sv
        '
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.ForeColor = System.Drawing.Color.Brown
        Me.lblSo_sv.Location = New System.Drawing.Point(175, 9)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(60, 20)
        Me.lblSo_sv.Text = "0"
        '
        'grdSinhVien
        '
        Me.grdSinhVien.AllowUserToAddRows = False
        Me.grdSinhVien.AllowUserToDeleteRows = False
        Me.grdSinhVien.AutoGenerateColumns = False
        Me.grdSinhVien.BackgroundColor = System.Drawing.Color.White
        Me.grdSinhVien.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colTen_lop})
        Me.grdSinhVien.Location = New System.Drawing.Point(12, 32)
        Me.grdSinhVien.Name = "grdSinhVien"
        Me.grdSinhVien.ReadOnly = True
        Me.grdSinhVien.RowHeadersVisible = False
        Me.grdSinhVien.Size = New System.Drawing.Size(460, 180)
        Me.grdSinhVien.TabIndex = 0
        '
        'colMa_sv
        '
        Me.colMa_sv.DataPropertyName = "Ma_sv"
        Me.colMa_sv.HeaderText = "Mã SV"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.Width = 100
        '
        'colHo_ten
        '
        Me.colHo_ten.DataPropertyName = "Ho_ten"
        Me.colHo_ten.HeaderText = "Họ và tên"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.Width = 220
        '
        'colTen_lop
        '
        Me.colTen_lop.DataPropertyName = "Ten_lop"
        Me.colTen_lop.HeaderText = "Lớp"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.Width = 120
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(12, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Chức danh"
        '
        'cmbChuc_danh
        '
        Me.cmbChuc_danh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChuc_danh.Location = New System.Drawing.Point(150, 225)
        Me.cmbChuc_danh.Name = "cmbChuc_danh"
        Me.cmbChuc_danh.Size = New System.Drawing.Size(300, 24)
        Me.cmbChuc_danh.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(12, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 20)
        Me.Label3.Text = "Chức danh kiêm"
        '
        'cmbChuc_danh_kiem
        '
        Me.cmbChuc_danh_kiem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChuc_danh_kiem.Location = New System.Drawing.Point(150, 257)
        Me.cmbChuc_danh_kiem.Name = "cmbChuc_danh_kiem"
        Me.cmbChuc_danh_kiem.Size = New System.Drawing.Size(300, 24)
        Me.cmbChuc_danh_kiem.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 292)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.Text = "Năm bắt đầu"
        '
        'cmbNam_bat_dau
        '
        Me.cmbNam_bat_dau.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam_bat_dau.Location = New System.Drawing.Point(150, 289)
        Me.cmbNam_bat_dau.Name = "cmbNam_bat_dau"
        Me.cmbNam_bat_dau.Size = New System.Drawing.Size(120, 24)
        Me.cmbNam_bat_dau.TabIndex = 3
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(270, 330)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(95, 30)
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "Lưu"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(375, 330)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(95, 30)
        Me.cmdClose.TabIndex = 5
        Me.cmdClose.Text = "Thoát"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmESS_CanBoLop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 372)
        Me.Controls.Add(Me.grdSinhVien)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbChuc_danh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbChuc_danh_kiem)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbNam_bat_dau)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmESS_CanBoLop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CHỨC DANH CÁN BỘ LỚP"
        CType(Me.grdSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdSinhVien As System.Windows.Forms.DataGridView
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbChuc_danh As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbChuc_danh_kiem As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_bat_dau As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
