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
        NhanTu(Me.Label1, "Label1", New Point(20, 15), "Năm nhập học:")
        HopNhap(Me.cmbNam_nhap_hoc, "cmbNam_nhap_hoc", New Point(120, 12), New Size(120, 22), 0)
        NhanTu(Me.lblTong, "lblTong", New Point(300, 15), "")
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnTongHop)
        Me.Panel2.Controls.Add(Me.btnThoat)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 35)
        Me.Panel2.TabIndex = 2
        NutPhai(Me.btnThoat, "btnThoat", New Point(805, 2), New Size(83, 30), 1, "Thoát")
        NutPhai(Me.btnTongHop, "btnTongHop", New Point(709, 2), New Size(90, 30), 0, "Tổng hợp")
        LuoiDX(Me.grcDS, Me.grvDS, "TỔNG HỢP CÁC KHOẢN NỘP KHI NHẬP HỌC", Me.colTen_thu_chi, Me.colSo_sv, Me.colTong_tien)
        CotLuoi(Me.colTen_thu_chi, "Ten_thu_chi", "Khoản thu", 0, 300)
        CotLuoi(Me.colSo_sv, "So_sv", "Số sinh viên nộp", 1, 120)
        CotLuoi(Me.colTong_tien, "Tong_tien", "Tổng số tiền", 2, 160)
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
