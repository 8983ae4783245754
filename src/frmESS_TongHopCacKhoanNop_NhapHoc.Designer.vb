<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_TongHopCacKhoanNop_NhapHoc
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
        Me.lblTong = New System.Windows.Forms.Label()
        Me.btnTongHop = New System.Windows.Forms.Button()
        Me.btnThoat = New System.Windows.Forms.Button()
        Me.grcDS = New DevExpress.XtraGrid.GridControl()
        Me.grvDS = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTen_thu_chi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSo_sv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTong_tien = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.Panel1.Controls.Add(Me.lblTong)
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
        Me.cmbNam_nhap_hoc.Size = New System.Drawing.Size(120, 22)
        Me.cmbNam_nhap_hoc.TabIndex = 0
        Me.cmbNam_nhap_hoc.Name = "cmbNam_nhap_hoc"
        '
        'lblTong
        '
        Me.lblTong.AutoSize = True
        Me.lblTong.Location = New System.Drawing.Point(300, 15)
        Me.lblTong.Text = ""
        Me.lblTong.Name = "lblTong"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnTongHop)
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
        Me.btnThoat.TabIndex = 1
        Me.btnThoat.Text = "Thoát"
        Me.btnThoat.UseVisualStyleBackColor = True
        '
        'btnTongHop
        '
        Me.btnTongHop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTongHop.Location = New System.Drawing.Point(709, 2)
        Me.btnTongHop.Name = "btnTongHop"
        Me.btnTongHop.Size = New System.Drawing.Size(90, 30)
        Me.btnTongHop.TabIndex = 0
        Me.btnTongHop.Text = "Tổng hợp"
        Me.btnTongHop.UseVisualStyleBackColor = True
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
        Me.grvDS.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTen_thu_chi, Me.colSo_sv, Me.colTong_tien})
        Me.grvDS.GridControl = Me.grcDS
        Me.grvDS.Name = "grvDS"
        Me.grvDS.OptionsView.ShowGroupPanel = False
        Me.grvDS.OptionsView.ShowViewCaption = True
        Me.grvDS.ViewCaption = "TỔNG HỢP CÁC KHOẢN NỘP KHI NHẬP HỌC"
        '
        'colTen_thu_chi
        '
        Me.colTen_thu_chi.Caption = "Khoản thu"
        Me.colTen_thu_chi.FieldName = "Ten_thu_chi"
        Me.colTen_thu_chi.Name = "colTen_thu_chi"
        Me.colTen_thu_chi.Visible = True
        Me.colTen_thu_chi.VisibleIndex = 0
        Me.colTen_thu_chi.Width = 300
        '
        'colSo_sv
        '
        Me.colSo_sv.Caption = "Số sinh viên nộp"
        Me.colSo_sv.FieldName = "So_sv"
        Me.colSo_sv.Name = "colSo_sv"
        Me.colSo_sv.Visible = True
        Me.colSo_sv.VisibleIndex = 1
        Me.colSo_sv.Width = 120
        '
        'colTong_tien
        '
        Me.colTong_tien.Caption = "Tổng số tiền"
        Me.colTong_tien.FieldName = "Tong_tien"
        Me.colTong_tien.Name = "colTong_tien"
        Me.colTong_tien.Visible = True
        Me.colTong_tien.VisibleIndex = 2
        Me.colTong_tien.Width = 160
        '
        'frmESS_TongHopCacKhoanNop_NhapHoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.grcDS)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmESS_TongHopCacKhoanNop_NhapHoc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tổng hợp các khoản nộp khi nhập học"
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
    Friend WithEvents lblTong As System.Windows.Forms.Label
    Friend WithEvents btnTongHop As System.Windows.Forms.Button
    Friend WithEvents btnThoat As System.Windows.Forms.Button
    Friend WithEvents grcDS As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDS As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTen_thu_chi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSo_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTong_tien As DevExpress.XtraGrid.Columns.GridColumn
End Class
