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
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Text = "Năm nhập học:"
        Me.Label1.Name = "Label1"
        '
        'cmbNam_nhap_hoc
        '
        Me.cmbNam_nhap_hoc.FormattingEnabled = True
        Me.cmbNam_nhap_hoc.Location = New System.Drawing.Point(120, 12)
        Me.cmbNam_nhap_hoc.Size = New System.Drawing.Size(100, 22)
        Me.cmbNam_nhap_hoc.TabIndex = 0
        Me.cmbNam_nhap_hoc.Name = "cmbNam_nhap_hoc"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(245, 15)
        Me.Label2.Text = "Hệ:"
        Me.Label2.Name = "Label2"
        '
        'cmbHe
        '
        Me.cmbHe.FormattingEnabled = True
        Me.cmbHe.Location = New System.Drawing.Point(275, 12)
        Me.cmbHe.Size = New System.Drawing.Size(180, 22)
        Me.cmbHe.TabIndex = 1
        Me.cmbHe.Name = "cmbHe"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(480, 15)
        Me.Label3.Text = "Mã đầu:"
        Me.Label3.Name = "Label3"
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
        '
        'btnThoat
        '
        Me.btnThoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnThoat.Location = New System.Drawing.Point(805, 2)
        Me.btnThoat.Name = "btnThoat"
        Me.btnThoat.Size = New System.Drawing.Size(83, 30)
        Me.btnThoat.TabIndex = 2
        Me.btnThoat.Text = "Thoát"
        Me.btnThoat.UseVisualStyleBackColor = True
        '
        'btnLapMa
        '
        Me.btnLapMa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLapMa.Location = New System.Drawing.Point(716, 2)
        Me.btnLapMa.Name = "btnLapMa"
        Me.btnLapMa.Size = New System.Drawing.Size(83, 30)
        Me.btnLapMa.TabIndex = 1
        Me.btnLapMa.Text = "Lập mã"
        Me.btnLapMa.UseVisualStyleBackColor = True
        '
        'btnHienThi
        '
        Me.btnHienThi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHienThi.Location = New System.Drawing.Point(627, 2)
        Me.btnHienThi.Name = "btnHienThi"
        Me.btnHienThi.Size = New System.Drawing.Size(83, 30)
        Me.btnHienThi.TabIndex = 0
        Me.btnHienThi.Text = "Hiển thị"
        Me.btnHienThi.UseVisualStyleBackColor = True
        '
        'grcDS
        '
        Me.grcDS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDS.MainView = Me.grvDS
        Me.grcDS.Name = "grcDS"
        Me.grcDS.TabIndex = 1
        Me.grcDS.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDS})
        '
        'grvDS
        '
        Me.grvDS.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMa_ho_so, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTen_he, Me.colChuyen_nganh, Me.colTen_lop})
        Me.grvDS.GridControl = Me.grcDS
        Me.grvDS.Name = "grvDS"
        Me.grvDS.OptionsView.ShowGroupPanel = False
        Me.grvDS.OptionsView.ShowViewCaption = True
        Me.grvDS.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC"
        '
        'colMa_ho_so
        '
        Me.colMa_ho_so.Caption = "Mã hồ sơ"
        Me.colMa_ho_so.FieldName = "Ma_ho_so"
        Me.colMa_ho_so.Name = "colMa_ho_so"
        Me.colMa_ho_so.Visible = True
        Me.colMa_ho_so.VisibleIndex = 0
        Me.colMa_ho_so.Width = 100
        '
        'colMa_sv
        '
        Me.colMa_sv.Caption = "Mã sinh viên"
        Me.colMa_sv.FieldName = "Ma_sv"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.Visible = True
        Me.colMa_sv.VisibleIndex = 1
        Me.colMa_sv.Width = 100
        '
        'colHo_ten
        '
        Me.colHo_ten.Caption = "Họ tên"
        Me.colHo_ten.FieldName = "Ho_ten"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.Visible = True
        Me.colHo_ten.VisibleIndex = 2
        Me.colHo_ten.Width = 180
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.Caption = "Ngày sinh"
        Me.colNgay_sinh.FieldName = "Ngay_sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.Visible = True
        Me.colNgay_sinh.VisibleIndex = 3
        Me.colNgay_sinh.Width = 90
        '
        'colTen_he
        '
        Me.colTen_he.Caption = "Hệ"
        Me.colTen_he.FieldName = "Ten_he"
        Me.colTen_he.Name = "colTen_he"
        Me.colTen_he.Visible = True
        Me.colTen_he.VisibleIndex = 4
        Me.colTen_he.Width = 120
        '
        'colChuyen_nganh
        '
        Me.colChuyen_nganh.Caption = "Nghề"
        Me.colChuyen_nganh.FieldName = "Chuyen_nganh"
        Me.colChuyen_nganh.Name = "colChuyen_nganh"
        Me.colChuyen_nganh.Visible = True
        Me.colChuyen_nganh.VisibleIndex = 5
        Me.colChuyen_nganh.Width = 160
        '
        'colTen_lop
        '
        Me.colTen_lop.Caption = "Lớp"
        Me.colTen_lop.FieldName = "Ten_lop"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.Visible = True
        Me.colTen_lop.VisibleIndex = 6
        Me.colTen_lop.Width = 90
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
