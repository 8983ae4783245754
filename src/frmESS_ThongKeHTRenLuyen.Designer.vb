<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ThongKeHTRenLuyen
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colTen_nganh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_Nganh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_XS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_Gioi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_Kha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_TBK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_TB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_Yeu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTongSV_Kem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdTongHop = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 21)
        Me.Label1.Text = "Học kỳ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Location = New System.Drawing.Point(68, 10)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(60, 21)
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(145, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 21)
        Me.Label2.Text = "Năm học:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Location = New System.Drawing.Point(208, 10)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(100, 21)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'grdDanhSach
        '
        Me.grdDanhSach.Location = New System.Drawing.Point(10, 40)
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.Size = New System.Drawing.Size(980, 510)
        Me.grdDanhSach.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdDanhSach.AllowUserToAddRows = False
        Me.grdDanhSach.AllowUserToDeleteRows = False
        Me.grdDanhSach.AutoGenerateColumns = False
        Me.grdDanhSach.BackgroundColor = System.Drawing.Color.White
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTen_nganh, Me.colTongSV_Nganh, Me.colTongSV_XS, Me.colTongSV_Gioi, Me.colTongSV_Kha, Me.colTongSV_TBK, Me.colTongSV_TB, Me.colTongSV_Yeu, Me.colTongSV_Kem})
        Me.grdDanhSach.ReadOnly = True
        Me.colTen_nganh.DataPropertyName = "Ten_nganh"
        Me.colTen_nganh.HeaderText = "Ngành"
        Me.colTen_nganh.Width = 220
        Me.colTen_nganh.ReadOnly = True
        Me.colTen_nganh.Name = "colTen_nganh"
        Me.colTongSV_Nganh.DataPropertyName = "TongSV_Nganh"
        Me.colTongSV_Nganh.HeaderText = "Tổng SV"
        Me.colTongSV_Nganh.Width = 70
        Me.colTongSV_Nganh.ReadOnly = True
        Me.colTongSV_Nganh.Name = "colTongSV_Nganh"
        Me.colTongSV_XS.DataPropertyName = "TongSV_XS"
        Me.colTongSV_XS.HeaderText = "Xuất sắc"
        Me.colTongSV_XS.Width = 70
        Me.colTongSV_XS.ReadOnly = True
        Me.colTongSV_XS.Name = "colTongSV_XS"
        Me.colTongSV_Gioi.DataPropertyName = "TongSV_Gioi"
        Me.colTongSV_Gioi.HeaderText = "Tốt"
        Me.colTongSV_Gioi.Width = 70
        Me.colTongSV_Gioi.ReadOnly = True
        Me.colTongSV_Gioi.Name = "colTongSV_Gioi"
        Me.colTongSV_Kha.DataPropertyName = "TongSV_Kha"
        Me.colTongSV_Kha.HeaderText = "Khá"
        Me.colTongSV_Kha.Width = 70
        Me.colTongSV_Kha.ReadOnly = True
        Me.colTongSV_Kha.Name = "colTongSV_Kha"
        Me.colTongSV_TBK.DataPropertyName = "TongSV_TBK"
        Me.colTongSV_TBK.HeaderText = "TB khá"
        Me.colTongSV_TBK.Width = 70
        Me.colTongSV_TBK.ReadOnly = True
        Me.colTongSV_TBK.Name = "colTongSV_TBK"
        Me.colTongSV_TB.DataPropertyName = "TongSV_TB"
        Me.colTongSV_TB.HeaderText = "Trung bình"
        Me.colTongSV_TB.Width = 70
        Me.colTongSV_TB.ReadOnly = True
        Me.colTongSV_TB.Name = "colTongSV_TB"
        Me.colTongSV_Yeu.DataPropertyName = "TongSV_Yeu"
        Me.colTongSV_Yeu.HeaderText = "Yếu"
        Me.colTongSV_Yeu.Width = 70
        Me.colTongSV_Yeu.ReadOnly = True
        Me.colTongSV_Yeu.Name = "colTongSV_Yeu"
        Me.colTongSV_Kem.DataPropertyName = "TongSV_Kem"
        Me.colTongSV_Kem.HeaderText = "Kém"
        Me.colTongSV_Kem.Width = 70
        Me.colTongSV_Kem.ReadOnly = True
        Me.colTongSV_Kem.Name = "colTongSV_Kem"
        '
        'cmdTongHop
        '
        Me.cmdTongHop.Location = New System.Drawing.Point(560, 560)
        Me.cmdTongHop.Name = "cmdTongHop"
        Me.cmdTongHop.Size = New System.Drawing.Size(100, 28)
        Me.cmdTongHop.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdTongHop.Text = "Thống kê"
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(670, 560)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(100, 28)
        Me.cmdPrint.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Text = "In"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 28)
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_ThongKeHTRenLuyen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.cmdTongHop)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmESS_ThongKeHTRenLuyen"
        Me.Text = "THỐNG KÊ KẾT QUẢ RÈN LUYỆN"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colTen_nganh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_Nganh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_XS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_Gioi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_Kha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_TBK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_TB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_Yeu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTongSV_Kem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdTongHop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
