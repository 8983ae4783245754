<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_NgoaiTruXemQuaTrinh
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_NgoaiTruXemQuaTrinh))
        Me.lblTen = New System.Windows.Forms.Label()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTu_ngay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDen_ngay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoi_o = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDia_chi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDien_thoai = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_chu_ho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGhi_chu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTen
        '
        Me.lblTen.BackColor = System.Drawing.Color.Transparent
        Me.lblTen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTen.Location = New System.Drawing.Point(415, 9)
        Me.lblTen.Name = "lblTen"
        Me.lblTen.Size = New System.Drawing.Size(209, 31)
        Me.lblTen.TabIndex = 105
        Me.lblTen.Text = "Nguyễn Văn An"
        Me.lblTen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Appearance.Options.UseFont = True
        Me.cmdDelete.ImageIndex = 4
        Me.cmdDelete.ImageList = Me.ImgMain
        Me.cmdDelete.Location = New System.Drawing.Point(860, 399)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(89, 30)
        Me.cmdDelete.TabIndex = 246
        Me.cmdDelete.Text = "Xóa"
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
        'cmdEdit
        '
        Me.cmdEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEdit.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Appearance.Options.UseFont = True
        Me.cmdEdit.ImageIndex = 12
        Me.cmdEdit.ImageList = Me.ImgMain
        Me.cmdEdit.Location = New System.Drawing.Point(766, 399)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(89, 30)
        Me.cmdEdit.TabIndex = 245
        Me.cmdEdit.Text = "Sửa"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.ImageList = Me.ImgMain
        Me.cmdClose.Location = New System.Drawing.Point(953, 399)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(77, 30)
        Me.cmdClose.TabIndex = 244
        Me.cmdClose.Text = "Thoát"
        '
        'grdDanhSach
        '
        Me.grdDanhSach.Location = New System.Drawing.Point(2, 43)
        Me.grdDanhSach.MainView = Me.grvDanhSach
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.Size = New System.Drawing.Size(1028, 350)
        Me.grdDanhSach.TabIndex = 247
        Me.grdDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach, Me.GridView2})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTu_ngay, Me.colDen_ngay, Me.colNoi_o, Me.colDia_chi, Me.colDien_thoai, Me.colTen_chu_ho, Me.colGhi_chu})
        Me.grvDanhSach.GridControl = Me.grdDanhSach
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        '
        'colTu_ngay
        '
        Me.colTu_ngay.Caption = "Từ ngày"
        Me.colTu_ngay.FieldName = "Tu_ngay"
        Me.colTu_ngay.Name = "colTu_ngay"
        Me.colTu_ngay.Visible = True
        Me.colTu_ngay.VisibleIndex = 0
        '
        'colDen_ngay
        '
        Me.colDen_ngay.Caption = "Đến ngày"
        Me.colDen_ngay.FieldName = "Den_ngay"
        Me.colDen_ngay.Name = "colDen_ngay"
        Me.colDen_ngay.Visible = True
        Me.colDen_ngay.VisibleIndex = 1
        '
        'colNoi_o
        '
        Me.colNoi_o.Caption = "Phòng KTX"
        Me.colNoi_o.FieldName = "Noi_o"
        Me.colNoi_o.Name = "colNoi_o"
        Me.colNoi_o.Visible = True
        Me.colNoi_o.VisibleIndex = 2
        '
        'colDia_chi
        '
        Me.colDia_chi.Caption = "Địa chỉ ngoại trú"
        Me.colDia_chi.FieldName = "Dia_chi"
        Me.colDia_chi.Name = "colDia_chi"
        Me.colDia_chi.Visible = True
        Me.colDia_chi.VisibleIndex = 3
        '
        'colDien_thoai
        '
        Me.colDien_thoai.Caption = "Điện thoại"
        Me.colDien_thoai.FieldName = "Dien_thoai"
        Me.colDien_thoai.Name = "colDien_thoai"
        Me.colDien_thoai.Visible = True
        Me.colDien_thoai.VisibleIndex = 4
        '
        'colTen_chu_ho
        '
        Me.colTen_chu_ho.Caption = "Tên chủ hộ"
        Me.colTen_chu_ho.FieldName = "Ten_chu_ho"
        Me.colTen_chu_ho.Name = "colTen_chu_ho"
        Me.colTen_chu_ho.Visible = True
        Me.colTen_chu_ho.VisibleIndex = 5
        '
        'colGhi_chu
        '
        Me.colGhi_chu.Caption = "Ghi chú"
        Me.colGhi_chu.FieldName = "Ghi_chu"
        Me.colGhi_chu.Name = "colGhi_chu"
        Me.colGhi_chu.Visible = True
        Me.colGhi_chu.VisibleIndex = 6
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.grdDanhSach
        Me.GridView2.Name = "GridView2"
        '
        'frmESS_NgoaiTruXemQuaTrinh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1034, 434)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblTen)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmESS_NgoaiTruXemQuaTrinh"
        Me.Text = "Quản lý quá trình nội ngoại trú sinh viên"
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTen As System.Windows.Forms.Label
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTu_ngay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDen_ngay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoi_o As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDia_chi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDien_thoai As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_chu_ho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGhi_chu As DevExpress.XtraGrid.Columns.GridColumn
End Class
