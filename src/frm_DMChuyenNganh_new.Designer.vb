<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_DMChuyenNganh_new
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_DMChuyenNganh_new))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelTenEn = New System.Windows.Forms.Label()
        Me.txtTen_nganh_en = New System.Windows.Forms.TextBox()
        Me.LabelTen = New System.Windows.Forms.Label()
        Me.LabelMa = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMa_nganh = New System.Windows.Forms.TextBox()
        Me.txtTen_nganh = New System.Windows.Forms.TextBox()
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID_chuyen_nganh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMa_chuyen_nganh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChuyen_nganh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChuyen_nganh_en = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnLuu1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLuu2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHuy = New DevExpress.XtraEditors.SimpleButton()
        Me.colVietTat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtMa_hs = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LabelTenEn)
        Me.GroupBox1.Controls.Add(Me.txtMa_hs)
        Me.GroupBox1.Controls.Add(Me.txtTen_nganh_en)
        Me.GroupBox1.Controls.Add(Me.LabelTen)
        Me.GroupBox1.Controls.Add(Me.LabelMa)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtMa_nganh)
        Me.GroupBox1.Controls.Add(Me.txtTen_nganh)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 292)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(624, 138)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'LabelTenEn
        '
        Me.LabelTenEn.AutoSize = True
        Me.LabelTenEn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTenEn.Location = New System.Drawing.Point(17, 75)
        Me.LabelTenEn.Name = "LabelTenEn"
        Me.LabelTenEn.Size = New System.Drawing.Size(98, 20)
        Me.LabelTenEn.TabIndex = 96
        Me.LabelTenEn.Text = "Tên tiếng anh :"
        '
        'txtTen_nganh_en
        '
        Me.txtTen_nganh_en.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTen_nganh_en.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen_nganh_en.Location = New System.Drawing.Point(168, 72)
        Me.txtTen_nganh_en.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTen_nganh_en.MaxLength = 50
        Me.txtTen_nganh_en.Name = "txtTen_nganh_en"
        Me.txtTen_nganh_en.Size = New System.Drawing.Size(416, 22)
        Me.txtTen_nganh_en.TabIndex = 95
        '
        'LabelTen
        '
        Me.LabelTen.AutoSize = True
        Me.LabelTen.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTen.Location = New System.Drawing.Point(17, 48)
        Me.LabelTen.Name = "LabelTen"
        Me.LabelTen.Size = New System.Drawing.Size(126, 20)
        Me.LabelTen.TabIndex = 94
        Me.LabelTen.Text = "Tên chuyên ngành :"
        '
        'LabelMa
        '
        Me.LabelMa.AutoSize = True
        Me.LabelMa.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMa.Location = New System.Drawing.Point(17, 21)
        Me.LabelMa.Name = "LabelMa"
        Me.LabelMa.Size = New System.Drawing.Size(75, 20)
        Me.LabelMa.TabIndex = 93
        Me.LabelMa.Text = "Mã ngành :"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(590, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 30)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "(*)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(590, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 30)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "(*)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMa_nganh
        '
        Me.txtMa_nganh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtMa_nganh.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMa_nganh.Location = New System.Drawing.Point(168, 18)
        Me.txtMa_nganh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMa_nganh.MaxLength = 20
        Me.txtMa_nganh.Name = "txtMa_nganh"
        Me.txtMa_nganh.Size = New System.Drawing.Size(416, 22)
        Me.txtMa_nganh.TabIndex = 89
        '
        'txtTen_nganh
        '
        Me.txtTen_nganh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTen_nganh.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen_nganh.Location = New System.Drawing.Point(168, 45)
        Me.txtTen_nganh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTen_nganh.MaxLength = 50
        Me.txtTen_nganh.Name = "txtTen_nganh"
        Me.txtTen_nganh.Size = New System.Drawing.Size(416, 22)
        Me.txtTen_nganh.TabIndex = 90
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
        Me.ImgMain.Images.SetKeyName(24, "2402.ico")
        '
        'cmdEdit
        '
        Me.cmdEdit.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Appearance.Options.UseFont = True
        Me.cmdEdit.ImageIndex = 12
        Me.cmdEdit.ImageList = Me.ImgMain
        Me.cmdEdit.Location = New System.Drawing.Point(336, 445)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(89, 30)
        Me.cmdEdit.TabIndex = 258
        Me.cmdEdit.Text = "Sửa"
        '
        'cmdAdd
        '
        Me.cmdAdd.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Appearance.Options.UseFont = True
        Me.cmdAdd.ImageIndex = 0
        Me.cmdAdd.ImageList = Me.ImgMain
        Me.cmdAdd.Location = New System.Drawing.Point(232, 445)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(89, 30)
        Me.cmdAdd.TabIndex = 261
        Me.cmdAdd.Text = "Thêm"
        '
        'cmdDelete
        '
        Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Appearance.Options.UseFont = True
        Me.cmdDelete.ImageIndex = 4
        Me.cmdDelete.ImageList = Me.ImgMain
        Me.cmdDelete.Location = New System.Drawing.Point(441, 445)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(89, 30)
        Me.cmdDelete.TabIndex = 259
        Me.cmdDelete.Text = "Xóa"
        '
        'cmdClose
        '
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.ImageList = Me.ImgMain
        Me.cmdClose.Location = New System.Drawing.Point(547, 445)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(89, 30)
        Me.cmdClose.TabIndex = 257
        Me.cmdClose.Text = "Thoát"
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSach.Location = New System.Drawing.Point(12, 12)
        Me.grcDanhSach.MainView = Me.grvDanhSach
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.Size = New System.Drawing.Size(624, 274)
        Me.grcDanhSach.TabIndex = 262
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID_chuyen_nganh, Me.colMa_chuyen_nganh, Me.colChuyen_nganh, Me.colVietTat, Me.colChuyen_nganh_en})
        Me.grvDanhSach.GridControl = Me.grcDanhSach
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsView.EnableAppearanceEvenRow = True
        Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSach.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        '
        'colID_chuyen_nganh
        '
        Me.colID_chuyen_nganh.Caption = "ID Chuyên ngành"
        Me.colID_chuyen_nganh.FieldName = "ID_chuyen_nganh"
        Me.colID_chuyen_nganh.Name = "colID_chuyen_nganh"
        '
        'colMa_chuyen_nganh
        '
        Me.colMa_chuyen_nganh.Caption = "Mã nghề"
        Me.colMa_chuyen_nganh.FieldName = "Ma_chuyen_nganh"
        Me.colMa_chuyen_nganh.Name = "colMa_chuyen_nganh"
        Me.colMa_chuyen_nganh.OptionsColumn.ReadOnly = True
        Me.colMa_chuyen_nganh.Visible = True
        Me.colMa_chuyen_nganh.VisibleIndex = 0
        Me.colMa_chuyen_nganh.Width = 120
        '
        'colChuyen_nganh
        '
        Me.colChuyen_nganh.Caption = "Tên nghề"
        Me.colChuyen_nganh.FieldName = "Chuyen_nganh"
        Me.colChuyen_nganh.Name = "colChuyen_nganh"
        Me.colChuyen_nganh.OptionsColumn.ReadOnly = True
        Me.colChuyen_nganh.Visible = True
        Me.colChuyen_nganh.VisibleIndex = 1
        Me.colChuyen_nganh.Width = 240
        '
        'colChuyen_nganh_en
        '
        Me.colChuyen_nganh_en.Caption = "Tên nghề tiếng anh"
        Me.colChuyen_nganh_en.FieldName = "Chuyen_nganh_En"
        Me.colChuyen_nganh_en.Name = "colChuyen_nganh_en"
        Me.colChuyen_nganh_en.OptionsColumn.ReadOnly = True
        Me.colChuyen_nganh_en.Visible = True
        Me.colChuyen_nganh_en.VisibleIndex = 3
        Me.colChuyen_nganh_en.Width = 246
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnLuu1
        '
        Me.btnLuu1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLuu1.Appearance.Options.UseFont = True
        Me.btnLuu1.Image = My.Resources.Resources.Save
        Me.btnLuu1.ImageIndex = 0
        Me.btnLuu1.Location = New System.Drawing.Point(336, 445)
        Me.btnLuu1.Name = "btnLuu1"
        Me.btnLuu1.Size = New System.Drawing.Size(89, 30)
        Me.btnLuu1.TabIndex = 261
        Me.btnLuu1.Text = "Lưu"
        Me.btnLuu1.Visible = False
        '
        'btnLuu2
        '
        Me.btnLuu2.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLuu2.Appearance.Options.UseFont = True
        Me.btnLuu2.Image = My.Resources.Resources.Save
        Me.btnLuu2.ImageIndex = 0
        Me.btnLuu2.Location = New System.Drawing.Point(232, 445)
        Me.btnLuu2.Name = "btnLuu2"
        Me.btnLuu2.Size = New System.Drawing.Size(89, 30)
        Me.btnLuu2.TabIndex = 261
        Me.btnLuu2.Text = "Lưu"
        Me.btnLuu2.Visible = False
        '
        'btnHuy
        '
        Me.btnHuy.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHuy.Appearance.Options.UseFont = True
        Me.btnHuy.Image = My.Resources.Resources.ChuyenLop
        Me.btnHuy.ImageIndex = 4
        Me.btnHuy.Location = New System.Drawing.Point(441, 445)
        Me.btnHuy.Name = "btnHuy"
        Me.btnHuy.Size = New System.Drawing.Size(89, 30)
        Me.btnHuy.TabIndex = 259
        Me.btnHuy.Text = "Hủy"
        Me.btnHuy.Visible = False
        '
        'colVietTat
        '
        Me.colVietTat.Caption = "Ký tự sinh mã"
        Me.colVietTat.FieldName = "Ma_hs"
        Me.colVietTat.Name = "colVietTat"
        Me.colVietTat.Visible = True
        Me.colVietTat.VisibleIndex = 2
        '
        'txtMa_hs
        '
        Me.txtMa_hs.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtMa_hs.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMa_hs.Location = New System.Drawing.Point(168, 100)
        Me.txtMa_hs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMa_hs.MaxLength = 50
        Me.txtMa_hs.Name = "txtMa_hs"
        Me.txtMa_hs.Size = New System.Drawing.Size(416, 22)
        Me.txtMa_hs.TabIndex = 95
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 20)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Tên viết tắt :"
        '
        'frm_DMChuyenNganh_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 480)
        Me.Controls.Add(Me.grcDanhSach)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.btnLuu2)
        Me.Controls.Add(Me.btnLuu1)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.btnHuy)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frm_DMChuyenNganh_new"
        Me.Text = "frm_DMChuyenNganh_new"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelTenEn As System.Windows.Forms.Label
    Friend WithEvents txtTen_nganh_en As System.Windows.Forms.TextBox
    Friend WithEvents LabelTen As System.Windows.Forms.Label
    Friend WithEvents LabelMa As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtMa_nganh As System.Windows.Forms.TextBox
    Friend WithEvents txtTen_nganh As System.Windows.Forms.TextBox
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMa_chuyen_nganh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChuyen_nganh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChuyen_nganh_en As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnLuu1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLuu2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHuy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colID_chuyen_nganh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMa_hs As System.Windows.Forms.TextBox
    Friend WithEvents colVietTat As DevExpress.XtraGrid.Columns.GridColumn
End Class
