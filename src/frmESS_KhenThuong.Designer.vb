<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_KhenThuong
    Inherits frmESS_QuyetDinh

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.colChon = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SuspendLayout()
        '
        'colChon
        '
        Me.colChon.DataPropertyName = "Chon"
        Me.colChon.HeaderText = "Chọn"
        Me.colChon.Name = "colChon"
        Me.colChon.Width = 45
        Me.grdDanhSachSV.Columns.Insert(0, Me.colChon)
        Me.Label5.Text = "Cấp khen thưởng:"
        Me.Label6.Text = "Hình thức:"
        '
        'frmESS_KhenThuong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "frmESS_KhenThuong"
        Me.Text = "QUYẾT ĐỊNH KHEN THƯỞNG"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents colChon As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
