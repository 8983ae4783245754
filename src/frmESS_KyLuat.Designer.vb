<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_KyLuat
    Inherits frmESS_QuyetDinh

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.colXoa_ky_luat = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cmdThem_sv = New System.Windows.Forms.Button()
        Me.cmdBo_sv = New System.Windows.Forms.Button()
        Me.lblXoa = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.Label5.Text = "Hành vi:"
        Me.Label6.Text = "Hình thức xử lý:"
        Me.grdDanhSachSV.ReadOnly = True
        Me.grdDanhSachSV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdDanhSachSV.Columns.Add(Me.colXoa_ky_luat)
        '
        'colXoa_ky_luat
        '
        Me.colXoa_ky_luat.DataPropertyName = "Xoa_ky_luat"
        Me.colXoa_ky_luat.HeaderText = "Đã xóa án"
        Me.colXoa_ky_luat.Name = "colXoa_ky_luat"
        Me.colXoa_ky_luat.ReadOnly = True
        Me.colXoa_ky_luat.Width = 70
        '
        'cmdThem_sv
        '
        Me.cmdThem_sv.Location = New System.Drawing.Point(12, 416)
        Me.cmdThem_sv.Name = "cmdThem_sv"
        Me.cmdThem_sv.Size = New System.Drawing.Size(110, 26)
        Me.cmdThem_sv.Text = "Thêm sinh viên"
        '
        'cmdBo_sv
        '
        Me.cmdBo_sv.Location = New System.Drawing.Point(132, 416)
        Me.cmdBo_sv.Name = "cmdBo_sv"
        Me.cmdBo_sv.Size = New System.Drawing.Size(110, 26)
        Me.cmdBo_sv.Text = "Bỏ sinh viên"
        '
        'lblXoa
        '
        Me.lblXoa.BackColor = System.Drawing.Color.Transparent
        Me.lblXoa.Location = New System.Drawing.Point(250, 422)
        Me.lblXoa.Name = "lblXoa"
        Me.lblXoa.Size = New System.Drawing.Size(180, 40)
        Me.lblXoa.Text = ""
        '
        'frmESS_KyLuat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 466)
        Me.Controls.Add(Me.cmdThem_sv)
        Me.Controls.Add(Me.cmdBo_sv)
        Me.Controls.Add(Me.lblXoa)
        ' The added buttons come before Lưu and Thoát in the tab order.
        Me.cmdSave.TabIndex = Me.Controls.Count
        Me.cmdClose.TabIndex = Me.Controls.Count + 1
        Me.Name = "frmESS_KyLuat"
        Me.Text = "QUYẾT ĐỊNH KỶ LUẬT"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents colXoa_ky_luat As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmdThem_sv As System.Windows.Forms.Button
    Friend WithEvents cmdBo_sv As System.Windows.Forms.Button
    Friend WithEvents lblXoa As System.Windows.Forms.Label
End Class
