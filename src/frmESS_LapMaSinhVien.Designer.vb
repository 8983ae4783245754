<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_LapMaSinhVien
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbHe = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTien_to = New System.Windows.Forms.TextBox()
        Me.btnHienThi = New System.Windows.Forms.Button()
        Me.btnLapMa = New System.Windows.Forms.Button()
        Me.btnThoat = New System.Windows.Forms.Button()
        Me.grcDS = New DevExpress.XtraGrid.GridControl()
        Me.grvDS = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMa_ho_so = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMa_sv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_he = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChuyen_nganh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_lop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grcDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmbNam_nhap_hoc)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbHe)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtTien_to)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 47)
        Me.Panel1.TabIndex = 0
        NhanTu(Me.Label1, "Label1", New Point(20, 15), "Năm nhập học:")
        HopNhap(Me.cmbNam_nhap_hoc, "cmbNam_nhap_hoc", New Point(120, 12), New Size(100, 22), 0)
        NhanTu(Me.Label2, "Label2", New Point(245, 15), "Hệ:")
        HopNhap(Me.cmbHe, "cmbHe", New Point(275, 12), New Size(180, 22), 1)
        NhanTu(Me.Label3, "Label3", New Point(480, 15), "Mã đầu:")
        '
        'txtTien_to
        '
        Me.txtTien_to.Location = New System.Drawing.Point(540, 12)
        Me.txtTien_to.Size = New System.Drawing.Size(100, 22)
        Me.txtTien_to.TabIndex = 2
        Me.txtTien_to.Name = "txtTien_to"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnHienThi)
        Me.Panel2.Controls.Add(Me.btnLapMa)
        Me.Panel2.Controls.Add(Me.btnThoat)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 35)
        Me.Panel2.TabIndex = 2
        NutPhai(Me.btnThoat, "btnThoat", New Point(805, 2), New Size(83, 30), 2, "Thoát")
        NutPhai(Me.btnLapMa, "btnLapMa", New Point(716, 2), New Size(83, 30), 1, "Lập mã")
        NutPhai(Me.btnHienThi, "btnHienThi", New Point(627, 2), New Size(83, 30), 0, "Hiển thị")
        LuoiDX(Me.grcDS, Me.grvDS, "DANH SÁCH SINH VIÊN NHẬP HỌC", Me.colMa_ho_so, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTen_he, Me.colChuyen_nganh, Me.colTen_lop)
        CotLuoi(Me.colMa_ho_so, "Ma_ho_so", "Mã hồ sơ", 0, 100)
        CotLuoi(Me.colMa_sv, "Ma_sv", "Mã sinh viên", 1, 100)
        CotLuoi(Me.colHo_ten, "Ho_ten", "Họ tên", 2, 180)
        CotLuoi(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 3, 90)
        CotLuoi(Me.colTen_he, "Ten_he", "Hệ", 4, 120)
        CotLuoi(Me.colChuyen_nganh, "Chuyen_nganh", "Nghề", 5, 160)
        CotLuoi(Me.colTen_lop, "Ten_lop", "Lớp", 6, 90)
        '
        'frmESS_LapMaSinhVien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.grcDS)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmESS_LapMaSinhVien"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lập mã sinh viên"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.grcDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_nhap_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbHe As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTien_to As System.Windows.Forms.TextBox
    Friend WithEvents btnHienThi As System.Windows.Forms.Button
    Friend WithEvents btnLapMa As System.Windows.Forms.Button
    Friend WithEvents btnThoat As System.Windows.Forms.Button
    Friend WithEvents grcDS As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDS As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMa_ho_so As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMa_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_he As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChuyen_nganh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_lop As DevExpress.XtraGrid.Columns.GridColumn
End Class
