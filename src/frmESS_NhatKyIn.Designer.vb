<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_NhatKyIn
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cbxLoaiGiayTo = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtGhi_chu = New System.Windows.Forms.TextBox()
        Me.txtNguoiDung = New System.Windows.Forms.TextBox()
        Me.checkAll = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.btnTongHop = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnXoa = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnXuatExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnThoat = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colChon = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFullName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTenGiayTo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNgayIn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMa_sv = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTenLop = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNgayXoa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGhi_chu = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMa_so = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bandIn = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bandXoa = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cbxLoaiGiayTo)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtGhi_chu)
        Me.Panel2.Controls.Add(Me.txtNguoiDung)
        Me.Panel2.Controls.Add(Me.checkAll)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1241, 38)
        Me.Panel2.TabIndex = 1
        '
        'cbxLoaiGiayTo
        '
        Me.cbxLoaiGiayTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLoaiGiayTo.FormattingEnabled = True
        Me.cbxLoaiGiayTo.Location = New System.Drawing.Point(324, 7)
        Me.cbxLoaiGiayTo.Name = "cbxLoaiGiayTo"
        Me.cbxLoaiGiayTo.Size = New System.Drawing.Size(198, 24)
        Me.cbxLoaiGiayTo.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(237, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Tên giấy tờ: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(603, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Lý do: "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Tên tài khoản: "
        '
        'txtGhi_chu
        '
        Me.txtGhi_chu.Location = New System.Drawing.Point(656, 7)
        Me.txtGhi_chu.Name = "txtGhi_chu"
        Me.txtGhi_chu.Size = New System.Drawing.Size(407, 23)
        Me.txtGhi_chu.TabIndex = 1
        '
        'txtNguoiDung
        '
        Me.txtNguoiDung.Location = New System.Drawing.Point(105, 7)
        Me.txtNguoiDung.Name = "txtNguoiDung"
        Me.txtNguoiDung.Size = New System.Drawing.Size(100, 23)
        Me.txtNguoiDung.TabIndex = 1
        '
        'checkAll
        '
        Me.checkAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkAll.AutoSize = True
        Me.checkAll.Location = New System.Drawing.Point(1130, 11)
        Me.checkAll.Name = "checkAll"
        Me.checkAll.Size = New System.Drawing.Size(106, 20)
        Me.checkAll.TabIndex = 0
        Me.checkAll.Text = "Hiển thị tất cả"
        Me.checkAll.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTongHop, Me.btnXoa, Me.btnXuatExcel, Me.btnThoat})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1241, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'btnTongHop
        '
        Me.btnTongHop.Image = My.Resources.Resources.Search
        Me.btnTongHop.Name = "btnTongHop"
        Me.btnTongHop.Size = New System.Drawing.Size(87, 20)
        Me.btnTongHop.Text = "Tổng hợp"
        '
        'btnXoa
        '
        Me.btnXoa.Image = My.Resources.Resources.Delete
        Me.btnXoa.Name = "btnXoa"
        Me.btnXoa.Size = New System.Drawing.Size(97, 20)
        Me.btnXoa.Text = "Xóa nhật ký"
        '
        'btnXuatExcel
        '
        Me.btnXuatExcel.Image = My.Resources.Resources.Excel
        Me.btnXuatExcel.Name = "btnXuatExcel"
        Me.btnXuatExcel.Size = New System.Drawing.Size(88, 20)
        Me.btnXuatExcel.Text = "Xuất Excel"
        '
        'btnThoat
        '
        Me.btnThoat.Image = My.Resources.Resources.Close
        Me.btnThoat.Name = "btnThoat"
        Me.btnThoat.Size = New System.Drawing.Size(66, 20)
        Me.btnThoat.Text = "Thoát"
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDanhSach.Location = New System.Drawing.Point(0, 62)
        Me.grcDanhSach.MainView = Me.AdvBandedGridView1
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.Size = New System.Drawing.Size(1241, 482)
        Me.grcDanhSach.TabIndex = 3
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand1, Me.bandIn, Me.bandXoa})
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colFullName, Me.colTenGiayTo, Me.colNgayIn, Me.colNgayXoa, Me.colGhi_chu, Me.colMa_sv, Me.colHo_ten, Me.colTenLop, Me.colChon, Me.colMa_so})
        Me.AdvBandedGridView1.GridControl = Me.grcDanhSach
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.OptionsView.ShowViewCaption = True
        '
        'colChon
        '
        Me.colChon.Caption = "Chọn"
        Me.colChon.FieldName = "Chon"
        Me.colChon.Name = "colChon"
        Me.colChon.Visible = True
        '
        'colFullName
        '
        Me.colFullName.Caption = "Người in"
        Me.colFullName.FieldName = "FullName"
        Me.colFullName.Name = "colFullName"
        Me.colFullName.Visible = True
        Me.colFullName.Width = 137
        '
        'colTenGiayTo
        '
        Me.colTenGiayTo.Caption = "Tên giấy tờ"
        Me.colTenGiayTo.FieldName = "Ten_giay_to"
        Me.colTenGiayTo.Name = "colTenGiayTo"
        Me.colTenGiayTo.Visible = True
        Me.colTenGiayTo.Width = 245
        '
        'colNgayIn
        '
        Me.colNgayIn.Caption = "Ngày in"
        Me.colNgayIn.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colNgayIn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgayIn.FieldName = "Ngay_in"
        Me.colNgayIn.Name = "colNgayIn"
        Me.colNgayIn.Visible = True
        Me.colNgayIn.Width = 96
        '
        'colMa_sv
        '
        Me.colMa_sv.Caption = "Mã sinh viên"
        Me.colMa_sv.FieldName = "Ma_sv"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.Visible = True
        Me.colMa_sv.Width = 84
        '
        'colHo_ten
        '
        Me.colHo_ten.Caption = "Họ tên"
        Me.colHo_ten.FieldName = "Ho_ten"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.Visible = True
        Me.colHo_ten.Width = 166
        '
        'colTenLop
        '
        Me.colTenLop.Caption = "Tên lớp"
        Me.colTenLop.FieldName = "Ten_lop"
        Me.colTenLop.Name = "colTenLop"
        Me.colTenLop.Visible = True
        Me.colTenLop.Width = 106
        '
        'colNgayXoa
        '
        Me.colNgayXoa.Caption = "Ngày xóa"
        Me.colNgayXoa.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colNgayXoa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgayXoa.FieldName = "Ngay_xoa"
        Me.colNgayXoa.Name = "colNgayXoa"
        Me.colNgayXoa.Visible = True
        Me.colNgayXoa.Width = 88
        '
        'colGhi_chu
        '
        Me.colGhi_chu.Caption = "Lý do"
        Me.colGhi_chu.FieldName = "Ghi_chu"
        Me.colGhi_chu.Name = "colGhi_chu"
        Me.colGhi_chu.Visible = True
        Me.colGhi_chu.Width = 224
        '
        'colMa_so
        '
        Me.colMa_so.Caption = "Mã số"
        Me.colMa_so.FieldName = "Ma_so"
        Me.colMa_so.Name = "colMa_so"
        Me.colMa_so.Visible = True
        '
        'gridBand1
        '
        Me.gridBand1.Columns.Add(Me.colChon)
        Me.gridBand1.Name = "gridBand1"
        Me.gridBand1.Width = 75
        '
        'bandIn
        '
        Me.bandIn.AppearanceHeader.Options.UseTextOptions = True
        Me.bandIn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bandIn.Caption = "Nhật ký in"
        Me.bandIn.Columns.Add(Me.colMa_so)
        Me.bandIn.Columns.Add(Me.colFullName)
        Me.bandIn.Columns.Add(Me.colTenGiayTo)
        Me.bandIn.Columns.Add(Me.colNgayIn)
        Me.bandIn.Columns.Add(Me.colMa_sv)
        Me.bandIn.Columns.Add(Me.colHo_ten)
        Me.bandIn.Columns.Add(Me.colTenLop)
        Me.bandIn.Name = "bandIn"
        Me.bandIn.Width = 909
        '
        'bandXoa
        '
        Me.bandXoa.AppearanceHeader.Options.UseTextOptions = True
        Me.bandXoa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bandXoa.Caption = "Xóa in"
        Me.bandXoa.Columns.Add(Me.colNgayXoa)
        Me.bandXoa.Columns.Add(Me.colGhi_chu)
        Me.bandXoa.Name = "bandXoa"
        Me.bandXoa.Width = 312
        '
        'frmESS_NhatKyIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1241, 544)
        Me.Controls.Add(Me.grcDanhSach)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(163, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmESS_NhatKyIn"
        Me.Text = "Nhật ký in"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents checkAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnTongHop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnXoa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnXuatExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnThoat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNguoiDung As System.Windows.Forms.TextBox
    Friend WithEvents cbxLoaiGiayTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colFullName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTenGiayTo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNgayIn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNgayXoa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGhi_chu As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMa_sv As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTenLop As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colChon As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtGhi_chu As System.Windows.Forms.TextBox
    Friend WithEvents gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bandIn As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colMa_so As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bandXoa As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
