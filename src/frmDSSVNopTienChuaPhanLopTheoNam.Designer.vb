<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDSSVNopTienChuaPhanLopTheoNam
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cbxNamHoc = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnThoat = New System.Windows.Forms.Button
        Me.btnInDS = New System.Windows.Forms.Button
        Me.btnTimKiem = New System.Windows.Forms.Button
        Me.grcDS = New DevExpress.XtraGrid.GridControl
        Me.grvDS = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colID_sv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMasv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHoten = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNgaySinh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNganh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grcDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cbxNamHoc)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(863, 47)
        Me.Panel1.TabIndex = 0
        '
        'cbxNamHoc
        '
        Me.cbxNamHoc.FormattingEnabled = True
        Me.cbxNamHoc.Location = New System.Drawing.Point(122, 12)
        Me.cbxNamHoc.Name = "cbxNamHoc"
        Me.cbxNamHoc.Size = New System.Drawing.Size(140, 22)
        Me.cbxNamHoc.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(81, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Năm:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnThoat)
        Me.Panel2.Controls.Add(Me.btnInDS)
        Me.Panel2.Controls.Add(Me.btnTimKiem)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 330)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(863, 35)
        Me.Panel2.TabIndex = 0
        '
        'btnThoat
        '
        Me.btnThoat.Location = New System.Drawing.Point(768, 2)
        Me.btnThoat.Name = "btnThoat"
        Me.btnThoat.Size = New System.Drawing.Size(83, 30)
        Me.btnThoat.TabIndex = 2
        Me.btnThoat.Text = "Thoát"
        Me.btnThoat.UseVisualStyleBackColor = True
        '
        'btnInDS
        '
        Me.btnInDS.Location = New System.Drawing.Point(658, 2)
        Me.btnInDS.Name = "btnInDS"
        Me.btnInDS.Size = New System.Drawing.Size(104, 30)
        Me.btnInDS.TabIndex = 1
        Me.btnInDS.Text = "In danh sách"
        Me.btnInDS.UseVisualStyleBackColor = True
        '
        'btnTimKiem
        '
        Me.btnTimKiem.Location = New System.Drawing.Point(577, 2)
        Me.btnTimKiem.Name = "btnTimKiem"
        Me.btnTimKiem.Size = New System.Drawing.Size(75, 30)
        Me.btnTimKiem.TabIndex = 0
        Me.btnTimKiem.Text = "Tìm kiếm"
        Me.btnTimKiem.UseVisualStyleBackColor = True
        '
        'grcDS
        '
        Me.grcDS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDS.Location = New System.Drawing.Point(0, 47)
        Me.grcDS.MainView = Me.grvDS
        Me.grcDS.Name = "grcDS"
        Me.grcDS.Size = New System.Drawing.Size(863, 283)
        Me.grcDS.TabIndex = 1
        Me.grcDS.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDS, Me.GridView2})
        '
        'grvDS
        '
        Me.grvDS.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID_sv, Me.colMasv, Me.colHoten, Me.colNgaySinh, Me.colNganh, Me.colGT})
        Me.grvDS.GridControl = Me.grcDS
        Me.grvDS.Name = "grvDS"
        Me.grvDS.OptionsView.ShowGroupPanel = False
        Me.grvDS.OptionsView.ShowViewCaption = True
        Me.grvDS.ViewCaption = "Danh sách học sinh đóng tiền nhưng chưa phân lớp"
        '
        'colID_sv
        '
        Me.colID_sv.Caption = "ID_sv"
        Me.colID_sv.FieldName = "ID_Sv"
        Me.colID_sv.Name = "colID_sv"
        '
        'colMasv
        '
        Me.colMasv.Caption = "Mã sinh viên"
        Me.colMasv.FieldName = "Ma_sv"
        Me.colMasv.Name = "colMasv"
        Me.colMasv.Visible = True
        Me.colMasv.VisibleIndex = 0
        '
        'colHoten
        '
        Me.colHoten.Caption = "Họ tên"
        Me.colHoten.FieldName = "Ho_ten"
        Me.colHoten.Name = "colHoten"
        Me.colHoten.Visible = True
        Me.colHoten.VisibleIndex = 1
        '
        'colNgaySinh
        '
        Me.colNgaySinh.Caption = "Ngày sinh"
        Me.colNgaySinh.FieldName = "Ngay_sinh"
        Me.colNgaySinh.Name = "colNgaySinh"
        Me.colNgaySinh.Visible = True
        Me.colNgaySinh.VisibleIndex = 3
        '
        'colNganh
        '
        Me.colNganh.Caption = "Nghề đào tạo"
        Me.colNganh.FieldName = "Nganh_tuyen_sinh"
        Me.colNganh.Name = "colNganh"
        Me.colNganh.Visible = True
        Me.colNganh.VisibleIndex = 4
        '
        'colGT
        '
        Me.colGT.Caption = "Giới tính"
        Me.colGT.FieldName = "Gioi_tinh"
        Me.colGT.Name = "colGT"
        Me.colGT.Visible = True
        Me.colGT.VisibleIndex = 2
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.grcDS
        Me.GridView2.Name = "GridView2"
        '
        'frmDSSVNopTienChuaPhanLopTheoNam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 365)
        Me.Controls.Add(Me.grcDS)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmDSSVNopTienChuaPhanLopTheoNam"
        Me.Text = "frmDSSVNopTienChuaPhanLopTheoNam"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.grcDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grcDS As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDS As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cbxNamHoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnThoat As System.Windows.Forms.Button
    Friend WithEvents btnInDS As System.Windows.Forms.Button
    Friend WithEvents btnTimKiem As System.Windows.Forms.Button
    Friend WithEvents colID_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMasv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHoten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgaySinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNganh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGT As DevExpress.XtraGrid.Columns.GridColumn

End Class
