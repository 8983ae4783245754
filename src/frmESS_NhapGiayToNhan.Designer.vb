<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_NhapGiayToNhan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.cmdSave = New System.Windows.Forms.ToolStripButton
        Me.cmdDelete = New System.Windows.Forms.ToolStripButton
        Me.PrintNop = New System.Windows.Forms.ToolStripButton
        Me.cmdPrintThieu = New System.Windows.Forms.ToolStripButton
        Me.cmdClose = New System.Windows.Forms.ToolStripButton
        Me.btnTongHop = New System.Windows.Forms.ToolStripButton
        Me.optAll = New System.Windows.Forms.CheckBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.chkCheckAllNop = New System.Windows.Forms.CheckBox
        Me.trvLop = New DrariRex.TreeViewLop
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMa_sv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grcGiayToNop = New DevExpress.XtraGrid.GridControl
        Me.grvGiayToNop = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colChon1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTen_giay_to = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID_giay_to = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grcGiayToThieu = New DevExpress.XtraGrid.GridControl
        Me.grvGiayToThieu = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colChon2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTen_giay_to_thieu = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID_giay_to_thieu = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnLuuGhiChu = New DevExpress.XtraEditors.SimpleButton
        Me.ToolStrip.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcGiayToNop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvGiayToNop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcGiayToThieu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvGiayToThieu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdSave, Me.cmdDelete, Me.PrintNop, Me.cmdPrintThieu, Me.cmdClose, Me.btnTongHop})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip.TabIndex = 28
        Me.ToolStrip.Text = "ToolStrip1"
        '
        'cmdSave
        '
        Me.cmdSave.Image = My.Resources.Resources.Add
        Me.cmdSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 22)
        Me.cmdSave.Text = "Nộp giấy tờ"
        '
        'cmdDelete
        '
        Me.cmdDelete.Image = My.Resources.Resources.Remove
        Me.cmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(127, 22)
        Me.cmdDelete.Text = "Hủy giấy tờ nộp"
        '
        'PrintNop
        '
        Me.PrintNop.Image = My.Resources.Resources.Print
        Me.PrintNop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintNop.Name = "PrintNop"
        Me.PrintNop.Size = New System.Drawing.Size(134, 22)
        Me.PrintNop.Text = "In giấy tờ đã nộp"
        '
        'cmdPrintThieu
        '
        Me.cmdPrintThieu.Image = My.Resources.Resources.Print
        Me.cmdPrintThieu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdPrintThieu.Name = "cmdPrintThieu"
        Me.cmdPrintThieu.Size = New System.Drawing.Size(148, 22)
        Me.cmdPrintThieu.Text = "In giấy tờ còn thiếu"
        '
        'cmdClose
        '
        Me.cmdClose.Image = My.Resources.Resources.Close
        Me.cmdClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(65, 22)
        Me.cmdClose.Text = "Thoát"
        '
        'btnTongHop
        '
        Me.btnTongHop.Image = My.Resources.Resources.ThongKe
        Me.btnTongHop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTongHop.Name = "btnTongHop"
        Me.btnTongHop.Size = New System.Drawing.Size(172, 22)
        Me.btnTongHop.Text = "Tổng hợp thiếu giấy tờ"
        '
        'optAll
        '
        Me.optAll.BackColor = System.Drawing.Color.Transparent
        Me.optAll.Location = New System.Drawing.Point(256, 196)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(125, 24)
        Me.optAll.TabIndex = 80
        Me.optAll.Text = "Chọn tất cả"
        Me.optAll.UseVisualStyleBackColor = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'chkCheckAllNop
        '
        Me.chkCheckAllNop.BackColor = System.Drawing.Color.Transparent
        Me.chkCheckAllNop.Location = New System.Drawing.Point(249, 373)
        Me.chkCheckAllNop.Name = "chkCheckAllNop"
        Me.chkCheckAllNop.Size = New System.Drawing.Size(108, 24)
        Me.chkCheckAllNop.TabIndex = 80
        Me.chkCheckAllNop.Text = "Chọn tất cả"
        Me.chkCheckAllNop.UseVisualStyleBackColor = False
        '
        'trvLop
        '
        Me.trvLop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.trvLop.BackColor = System.Drawing.Color.Transparent
        Me.trvLop.dtLop = Nothing
        Me.trvLop.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.trvLop.Location = New System.Drawing.Point(0, 29)
        Me.trvLop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.trvLop.Name = "trvLop"
        Me.trvLop.Size = New System.Drawing.Size(250, 538)
        Me.trvLop.TabIndex = 29
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSach.Location = New System.Drawing.Point(249, 29)
        Me.grcDanhSach.MainView = Me.grvDanhSach
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.Size = New System.Drawing.Size(538, 161)
        Me.grcDanhSach.TabIndex = 235
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh})
        Me.grvDanhSach.GridControl = Me.grcDanhSach
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsSelection.MultiSelect = True
        Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        Me.grvDanhSach.OptionsView.ShowViewCaption = True
        Me.grvDanhSach.ViewCaption = "DANH SÁCH SINH VIÊN"
        '
        'colMa_sv
        '
        Me.colMa_sv.Caption = "Mã SV"
        Me.colMa_sv.FieldName = "Ma_sv"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.OptionsColumn.ReadOnly = True
        Me.colMa_sv.Visible = True
        Me.colMa_sv.VisibleIndex = 0
        Me.colMa_sv.Width = 117
        '
        'colHo_ten
        '
        Me.colHo_ten.Caption = "Họ tên"
        Me.colHo_ten.FieldName = "Ho_ten"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.OptionsColumn.ReadOnly = True
        Me.colHo_ten.Visible = True
        Me.colHo_ten.VisibleIndex = 1
        Me.colHo_ten.Width = 268
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.Caption = "Ngày sinh"
        Me.colNgay_sinh.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colNgay_sinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgay_sinh.FieldName = "Ngay_sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.OptionsColumn.ReadOnly = True
        Me.colNgay_sinh.Visible = True
        Me.colNgay_sinh.VisibleIndex = 2
        Me.colNgay_sinh.Width = 132
        '
        'grcGiayToNop
        '
        Me.grcGiayToNop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcGiayToNop.Location = New System.Drawing.Point(249, 403)
        Me.grcGiayToNop.MainView = Me.grvGiayToNop
        Me.grcGiayToNop.Name = "grcGiayToNop"
        Me.grcGiayToNop.Size = New System.Drawing.Size(538, 158)
        Me.grcGiayToNop.TabIndex = 236
        Me.grcGiayToNop.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvGiayToNop})
        '
        'grvGiayToNop
        '
        Me.grvGiayToNop.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon1, Me.colTen_giay_to, Me.colID_giay_to, Me.GridColumn1})
        Me.grvGiayToNop.GridControl = Me.grcGiayToNop
        Me.grvGiayToNop.Name = "grvGiayToNop"
        Me.grvGiayToNop.OptionsSelection.MultiSelect = True
        Me.grvGiayToNop.OptionsView.ShowAutoFilterRow = True
        Me.grvGiayToNop.OptionsView.ShowGroupPanel = False
        Me.grvGiayToNop.OptionsView.ShowViewCaption = True
        Me.grvGiayToNop.ViewCaption = "CÁC LOẠI GIẤY TỜ SINH VIÊN NỘP"
        '
        'colChon1
        '
        Me.colChon1.Caption = "Chọn"
        Me.colChon1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colChon1.FieldName = "Chon"
        Me.colChon1.Name = "colChon1"
        Me.colChon1.Visible = True
        Me.colChon1.VisibleIndex = 0
        Me.colChon1.Width = 61
        '
        'colTen_giay_to
        '
        Me.colTen_giay_to.Caption = "Tên giấy tờ"
        Me.colTen_giay_to.FieldName = "Ten_giay_to"
        Me.colTen_giay_to.Name = "colTen_giay_to"
        Me.colTen_giay_to.Visible = True
        Me.colTen_giay_to.VisibleIndex = 1
        Me.colTen_giay_to.Width = 457
        '
        'colID_giay_to
        '
        Me.colID_giay_to.Caption = "ID_giay_to"
        Me.colID_giay_to.FieldName = "ID_giay_to"
        Me.colID_giay_to.Name = "colID_giay_to"
        Me.colID_giay_to.Width = 456
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Ghi chú nộp"
        Me.GridColumn1.FieldName = "Ghi_chu_nop"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'grcGiayToThieu
        '
        Me.grcGiayToThieu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcGiayToThieu.Location = New System.Drawing.Point(249, 216)
        Me.grcGiayToThieu.MainView = Me.grvGiayToThieu
        Me.grcGiayToThieu.Name = "grcGiayToThieu"
        Me.grcGiayToThieu.Size = New System.Drawing.Size(538, 151)
        Me.grcGiayToThieu.TabIndex = 237
        Me.grcGiayToThieu.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvGiayToThieu})
        '
        'grvGiayToThieu
        '
        Me.grvGiayToThieu.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon2, Me.colTen_giay_to_thieu, Me.colID_giay_to_thieu})
        Me.grvGiayToThieu.GridControl = Me.grcGiayToThieu
        Me.grvGiayToThieu.Name = "grvGiayToThieu"
        Me.grvGiayToThieu.OptionsSelection.MultiSelect = True
        Me.grvGiayToThieu.OptionsView.ShowAutoFilterRow = True
        Me.grvGiayToThieu.OptionsView.ShowGroupPanel = False
        Me.grvGiayToThieu.OptionsView.ShowViewCaption = True
        Me.grvGiayToThieu.ViewCaption = "CÁC LOẠI GIẤY TỜ SINH VIÊN CÒN THIẾU"
        '
        'colChon2
        '
        Me.colChon2.Caption = "Chọn"
        Me.colChon2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colChon2.FieldName = "Chon"
        Me.colChon2.Name = "colChon2"
        Me.colChon2.Visible = True
        Me.colChon2.VisibleIndex = 0
        Me.colChon2.Width = 60
        '
        'colTen_giay_to_thieu
        '
        Me.colTen_giay_to_thieu.Caption = "Tên giấy tờ"
        Me.colTen_giay_to_thieu.FieldName = "Ten_giay_to"
        Me.colTen_giay_to_thieu.Name = "colTen_giay_to_thieu"
        Me.colTen_giay_to_thieu.Visible = True
        Me.colTen_giay_to_thieu.VisibleIndex = 1
        Me.colTen_giay_to_thieu.Width = 457
        '
        'colID_giay_to_thieu
        '
        Me.colID_giay_to_thieu.Caption = "ID_giay_to"
        Me.colID_giay_to_thieu.FieldName = "ID_giay_to"
        Me.colID_giay_to_thieu.Name = "colID_giay_to_thieu"
        '
        'btnLuuGhiChu
        '
        Me.btnLuuGhiChu.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLuuGhiChu.Appearance.Options.UseFont = True
        Me.btnLuuGhiChu.Image = My.Resources.Resources.Sum1
        Me.btnLuuGhiChu.ImageIndex = 10
        Me.btnLuuGhiChu.Location = New System.Drawing.Point(364, 374)
        Me.btnLuuGhiChu.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLuuGhiChu.Name = "btnLuuGhiChu"
        Me.btnLuuGhiChu.Size = New System.Drawing.Size(100, 23)
        Me.btnLuuGhiChu.TabIndex = 238
        Me.btnLuuGhiChu.Text = "Lưu ghi chú"
        '
        'frmESS_NhapGiayToNhan
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.btnLuuGhiChu)
        Me.Controls.Add(Me.grcGiayToThieu)
        Me.Controls.Add(Me.grcGiayToNop)
        Me.Controls.Add(Me.grcDanhSach)
        Me.Controls.Add(Me.chkCheckAllNop)
        Me.Controls.Add(Me.optAll)
        Me.Controls.Add(Me.trvLop)
        Me.Controls.Add(Me.ToolStrip)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_NhapGiayToNhan"
        Me.Text = "Giấy tờ nhận"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcGiayToNop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvGiayToNop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcGiayToThieu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvGiayToThieu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdPrintThieu As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents trvLop As DrariRex.TreeViewLop
    Friend WithEvents optAll As System.Windows.Forms.CheckBox
    Friend WithEvents PrintNop As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents chkCheckAllNop As System.Windows.Forms.CheckBox
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMa_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcGiayToNop As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvGiayToNop As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTen_giay_to As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChon1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID_giay_to As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcGiayToThieu As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvGiayToThieu As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTen_giay_to_thieu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChon2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID_giay_to_thieu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTongHop As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnLuuGhiChu As DevExpress.XtraEditors.SimpleButton
End Class
