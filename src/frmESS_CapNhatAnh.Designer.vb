<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_CapNhatAnh
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbNam_nhap_hoc = New System.Windows.Forms.ComboBox()
        Me.btnHienThi = New System.Windows.Forms.Button()
        Me.btnThoat = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.picAnh = New System.Windows.Forms.PictureBox()
        Me.btnChonAnh = New System.Windows.Forms.Button()
        Me.btnXoaAnh = New System.Windows.Forms.Button()
        Me.grcDS = New DevExpress.XtraGrid.GridControl()
        Me.grvDS = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMa_sv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_lop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.picAnh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmbNam_nhap_hoc)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 47)
        Me.Panel1.TabIndex = 0
        NhanTu(Me.Label1, "Label1", New Point(20, 15), "Năm nhập học:")
        HopNhap(Me.cmbNam_nhap_hoc, "cmbNam_nhap_hoc", New Point(120, 12), New Size(100, 22), 0)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnHienThi)
        Me.Panel2.Controls.Add(Me.btnThoat)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 35)
        Me.Panel2.TabIndex = 2
        NutPhai(Me.btnThoat, "btnThoat", New Point(805, 2), New Size(83, 30), 1, "Thoát")
        NutPhai(Me.btnHienThi, "btnHienThi", New Point(716, 2), New Size(83, 30), 0, "Hiển thị")
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.picAnh)
        Me.Panel3.Controls.Add(Me.btnChonAnh)
        Me.Panel3.Controls.Add(Me.btnXoaAnh)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(220, 400)
        Me.Panel3.TabIndex = 3
        '
        'picAnh
        '
        Me.picAnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picAnh.Location = New System.Drawing.Point(30, 10)
        Me.picAnh.Name = "picAnh"
        Me.picAnh.Size = New System.Drawing.Size(160, 213)
        Me.picAnh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAnh.TabStop = False
        '
        'btnChonAnh
        '
        Me.btnChonAnh.Location = New System.Drawing.Point(30, 235)
        Me.btnChonAnh.Name = "btnChonAnh"
        Me.btnChonAnh.Size = New System.Drawing.Size(160, 30)
        Me.btnChonAnh.TabIndex = 0
        Me.btnChonAnh.Text = "Chọn ảnh..."
        Me.btnChonAnh.UseVisualStyleBackColor = True
        '
        'btnXoaAnh
        '
        Me.btnXoaAnh.Location = New System.Drawing.Point(30, 271)
        Me.btnXoaAnh.Name = "btnXoaAnh"
        Me.btnXoaAnh.Size = New System.Drawing.Size(160, 30)
        Me.btnXoaAnh.TabIndex = 1
        Me.btnXoaAnh.Text = "Xóa ảnh"
        Me.btnXoaAnh.UseVisualStyleBackColor = True
        LuoiDX(Me.grcDS, Me.grvDS, "DANH SÁCH SINH VIÊN NHẬP HỌC", Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTen_lop)
        CotLuoi(Me.colMa_sv, "Ma_sv", "Mã sinh viên", 0, 100)
        CotLuoi(Me.colHo_ten, "Ho_ten", "Họ tên", 1, 180)
        CotLuoi(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 2, 90)
        CotLuoi(Me.colTen_lop, "Ten_lop", "Lớp", 3, 90)
        '
        'frmESS_CapNhatAnh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.grcDS)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmESS_CapNhatAnh"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cập nhật ảnh sinh viên"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.picAnh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_nhap_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents btnHienThi As System.Windows.Forms.Button
    Friend WithEvents btnThoat As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents picAnh As System.Windows.Forms.PictureBox
    Friend WithEvents btnChonAnh As System.Windows.Forms.Button
    Friend WithEvents btnXoaAnh As System.Windows.Forms.Button
    Friend WithEvents grcDS As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDS As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMa_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_lop As DevExpress.XtraGrid.Columns.GridColumn
End Class
