<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_NhapSinhVienNoiNgoaiTruList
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
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_NhapSinhVienNoiNgoaiTruList))
    Me.trvLop = New DrariRex.TreeViewLop()
    Me.cmdView = New DevExpress.XtraEditors.SimpleButton()
    Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
    Me.cmdIn = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdOut = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdExport = New DevExpress.XtraEditors.SimpleButton()
    Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
    Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colMa_sv = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTu_ngay = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTen_phuong = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colNoi_o = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.ckbNoiTru = New System.Windows.Forms.CheckBox()
    Me.ckbNgoaiTru = New System.Windows.Forms.CheckBox()
    CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'trvLop
    '
    Me.trvLop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.trvLop.BackColor = System.Drawing.Color.Transparent
    Me.trvLop.dtLop = Nothing
    Me.trvLop.Font = New System.Drawing.Font("Arial", 10.0!)
    Me.trvLop.Location = New System.Drawing.Point(0, -1)
    Me.trvLop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.trvLop.Name = "trvLop"
    Me.trvLop.Size = New System.Drawing.Size(265, 567)
    Me.trvLop.TabIndex = 85
    '
    'cmdView
    '
    Me.cmdView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdView.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdView.Appearance.Options.UseFont = True
    Me.cmdView.ImageIndex = 8
    Me.cmdView.ImageList = Me.ImgMain
    Me.cmdView.Location = New System.Drawing.Point(323, 529)
    Me.cmdView.Name = "cmdView"
    Me.cmdView.Size = New System.Drawing.Size(112, 30)
    Me.cmdView.TabIndex = 234
    Me.cmdView.Text = "Xem quá trình"
    '
    'ImgMain
    '
    Me.ImgMain.ImageStream = CType(resources.GetObject("ImgMain.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
    Me.ImgMain.Images.SetKeyName(0, "Add.png")
    Me.ImgMain.Images.SetKeyName(1, "Back.png")
    Me.ImgMain.Images.SetKeyName(2, "Bar Chart.png")
    Me.ImgMain.Images.SetKeyName(3, "Comment.png")
    Me.ImgMain.Images.SetKeyName(4, "Delete.png")
    Me.ImgMain.Images.SetKeyName(5, "Email.png")
    Me.ImgMain.Images.SetKeyName(6, "excel.ico")
    Me.ImgMain.Images.SetKeyName(7, "Exit.png")
    Me.ImgMain.Images.SetKeyName(8, "Info.png")
    Me.ImgMain.Images.SetKeyName(9, "Line Chart.png")
    Me.ImgMain.Images.SetKeyName(10, "Load.png")
    Me.ImgMain.Images.SetKeyName(11, "Loading.png")
    Me.ImgMain.Images.SetKeyName(12, "Modify.png")
    Me.ImgMain.Images.SetKeyName(13, "Next.png")
    Me.ImgMain.Images.SetKeyName(14, "Picture.png")
    Me.ImgMain.Images.SetKeyName(15, "Pie Chart.png")
    Me.ImgMain.Images.SetKeyName(16, "Print.png")
    Me.ImgMain.Images.SetKeyName(17, "Profile.png")
    Me.ImgMain.Images.SetKeyName(18, "Save.png")
    Me.ImgMain.Images.SetKeyName(19, "Search.png")
    Me.ImgMain.Images.SetKeyName(20, "Warning.png")
    Me.ImgMain.Images.SetKeyName(21, "word.ico")
    Me.ImgMain.Images.SetKeyName(22, "1665.ico")
    Me.ImgMain.Images.SetKeyName(23, "1669.ico")
    '
    'cmdIn
    '
    Me.cmdIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdIn.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdIn.Appearance.Options.UseFont = True
    Me.cmdIn.ImageIndex = 10
    Me.cmdIn.ImageList = Me.ImgMain
    Me.cmdIn.Location = New System.Drawing.Point(89, 529)
    Me.cmdIn.Name = "cmdIn"
    Me.cmdIn.Size = New System.Drawing.Size(112, 30)
    Me.cmdIn.TabIndex = 236
    Me.cmdIn.Text = "Nội trú"
    '
    'cmdOut
    '
    Me.cmdOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdOut.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdOut.Appearance.Options.UseFont = True
    Me.cmdOut.ImageIndex = 4
    Me.cmdOut.ImageList = Me.ImgMain
    Me.cmdOut.Location = New System.Drawing.Point(206, 529)
    Me.cmdOut.Name = "cmdOut"
    Me.cmdOut.Size = New System.Drawing.Size(112, 30)
    Me.cmdOut.TabIndex = 235
    Me.cmdOut.Text = "Ngoại trú"
    '
    'cmdPrint
    '
    Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdPrint.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdPrint.Appearance.Options.UseFont = True
    Me.cmdPrint.ImageIndex = 16
    Me.cmdPrint.ImageList = Me.ImgMain
    Me.cmdPrint.Location = New System.Drawing.Point(441, 529)
    Me.cmdPrint.Name = "cmdPrint"
    Me.cmdPrint.Size = New System.Drawing.Size(112, 30)
    Me.cmdPrint.TabIndex = 237
    Me.cmdPrint.Text = "In danh sách"
    '
    'cmdClose
    '
    Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdClose.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdClose.Appearance.Options.UseFont = True
    Me.cmdClose.ImageIndex = 7
    Me.cmdClose.ImageList = Me.ImgMain
    Me.cmdClose.Location = New System.Drawing.Point(677, 529)
    Me.cmdClose.Name = "cmdClose"
    Me.cmdClose.Size = New System.Drawing.Size(112, 30)
    Me.cmdClose.TabIndex = 233
    Me.cmdClose.Text = "Thoát"
    '
    'cmdExport
    '
    Me.cmdExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdExport.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdExport.Appearance.Options.UseFont = True
    Me.cmdExport.ImageIndex = 6
    Me.cmdExport.ImageList = Me.ImgMain
    Me.cmdExport.Location = New System.Drawing.Point(559, 529)
    Me.cmdExport.Name = "cmdExport"
    Me.cmdExport.Size = New System.Drawing.Size(112, 30)
    Me.cmdExport.TabIndex = 237
    Me.cmdExport.Text = "Xuất Excel"
    '
    'grcDanhSach
    '
    Me.grcDanhSach.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grcDanhSach.Location = New System.Drawing.Point(263, 35)
    Me.grcDanhSach.MainView = Me.grvDanhSach
    Me.grcDanhSach.Name = "grcDanhSach"
    Me.grcDanhSach.Size = New System.Drawing.Size(526, 489)
    Me.grcDanhSach.TabIndex = 248
    Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
    '
    'grvDanhSach
    '
    Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTu_ngay, Me.colTen_phuong, Me.colNoi_o, Me.GridColumn1})
    Me.grvDanhSach.GridControl = Me.grcDanhSach
    Me.grvDanhSach.Name = "grvDanhSach"
    Me.grvDanhSach.OptionsSelection.MultiSelect = True
    Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
    Me.grvDanhSach.OptionsView.ShowGroupPanel = False
    Me.grvDanhSach.OptionsView.ShowViewCaption = True
    Me.grvDanhSach.ViewCaption = "DANH SÁCH SINH VIÊN NỘI NGOẠI TRÚ"
    '
    'colMa_sv
    '
    Me.colMa_sv.Caption = "Mã SV"
    Me.colMa_sv.FieldName = "Ma_sv"
    Me.colMa_sv.Name = "colMa_sv"
    Me.colMa_sv.OptionsColumn.ReadOnly = True
    Me.colMa_sv.Visible = True
    Me.colMa_sv.VisibleIndex = 0
    Me.colMa_sv.Width = 62
    '
    'colHo_ten
    '
    Me.colHo_ten.Caption = "Họ tên"
    Me.colHo_ten.FieldName = "Ho_ten"
    Me.colHo_ten.Name = "colHo_ten"
    Me.colHo_ten.OptionsColumn.ReadOnly = True
    Me.colHo_ten.Visible = True
    Me.colHo_ten.VisibleIndex = 1
    Me.colHo_ten.Width = 94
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
    Me.colNgay_sinh.Width = 62
    '
    'colTu_ngay
    '
    Me.colTu_ngay.Caption = "Từ ngày"
    Me.colTu_ngay.FieldName = "Tu_ngay"
    Me.colTu_ngay.Name = "colTu_ngay"
    Me.colTu_ngay.Visible = True
    Me.colTu_ngay.VisibleIndex = 3
    '
    'colTen_phuong
    '
    Me.colTen_phuong.Caption = "Tên phòng"
    Me.colTen_phuong.FieldName = "Ten_phuong"
    Me.colTen_phuong.Name = "colTen_phuong"
    Me.colTen_phuong.OptionsColumn.ReadOnly = True
    '
    'colNoi_o
    '
    Me.colNoi_o.Caption = "Nơi ở"
    Me.colNoi_o.FieldName = "Noi_o"
    Me.colNoi_o.Name = "colNoi_o"
    Me.colNoi_o.Visible = True
    Me.colNoi_o.VisibleIndex = 4
    '
    'GridColumn1
    '
    Me.GridColumn1.Caption = "Trạng thái"
    Me.GridColumn1.FieldName = "TrangThai"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.Visible = True
    Me.GridColumn1.VisibleIndex = 5
    '
    'ckbNoiTru
    '
    Me.ckbNoiTru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ckbNoiTru.AutoSize = True
    Me.ckbNoiTru.Location = New System.Drawing.Point(529, 9)
    Me.ckbNoiTru.Name = "ckbNoiTru"
    Me.ckbNoiTru.Size = New System.Drawing.Size(65, 20)
    Me.ckbNoiTru.TabIndex = 250
    Me.ckbNoiTru.Text = "Nội trú"
    Me.ckbNoiTru.UseVisualStyleBackColor = True
    '
    'ckbNgoaiTru
    '
    Me.ckbNgoaiTru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ckbNgoaiTru.AutoSize = True
    Me.ckbNgoaiTru.Location = New System.Drawing.Point(710, 9)
    Me.ckbNgoaiTru.Name = "ckbNgoaiTru"
    Me.ckbNgoaiTru.Size = New System.Drawing.Size(79, 20)
    Me.ckbNgoaiTru.TabIndex = 251
    Me.ckbNgoaiTru.Text = "Ngoại trú"
    Me.ckbNgoaiTru.UseVisualStyleBackColor = True
    '
    'frmESS_NhapSinhVienNoiNgoaiTruList
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
    Me.ClientSize = New System.Drawing.Size(792, 566)
    Me.Controls.Add(Me.ckbNgoaiTru)
    Me.Controls.Add(Me.ckbNoiTru)
    Me.Controls.Add(Me.grcDanhSach)
    Me.Controls.Add(Me.cmdView)
    Me.Controls.Add(Me.cmdIn)
    Me.Controls.Add(Me.cmdOut)
    Me.Controls.Add(Me.cmdExport)
    Me.Controls.Add(Me.cmdPrint)
    Me.Controls.Add(Me.cmdClose)
    Me.Controls.Add(Me.trvLop)
    Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Name = "frmESS_NhapSinhVienNoiNgoaiTruList"
    Me.Text = "QUA LY SINH VIEN NOI NGOAI TRU"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
    Friend WithEvents trvLop As TreeViewLop
    Friend WithEvents cmdView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMa_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTu_ngay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_phuong As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoi_o As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ckbNoiTru As System.Windows.Forms.CheckBox
    Friend WithEvents ckbNgoaiTru As CheckBox
End Class
