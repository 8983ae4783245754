Namespace Global.ESS.Catalogue
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmESS_DMBase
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

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
            Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.pnlBottom = New System.Windows.Forms.Panel()
            Me.grpThongTin = New System.Windows.Forms.GroupBox()
            Me.cmdAdd = New DevExpress.XtraEditors.SimpleButton()
            Me.cmdEdit = New DevExpress.XtraEditors.SimpleButton()
            Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
            Me.btnLuu = New DevExpress.XtraEditors.SimpleButton()
            Me.btnHuy = New DevExpress.XtraEditors.SimpleButton()
            Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
            Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
            CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.pnlBottom.SuspendLayout()
            CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'grcDanhSach
            '
            Me.grcDanhSach.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grcDanhSach.Location = New System.Drawing.Point(0, 0)
            Me.grcDanhSach.MainView = Me.grvDanhSach
            Me.grcDanhSach.Name = "grcDanhSach"
            Me.grcDanhSach.Size = New System.Drawing.Size(900, 380)
            Me.grcDanhSach.TabIndex = 0
            Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
            '
            'grvDanhSach
            '
            Me.grvDanhSach.GridControl = Me.grcDanhSach
            Me.grvDanhSach.Name = "grvDanhSach"
            Me.grvDanhSach.OptionsView.EnableAppearanceEvenRow = True
            Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
            Me.grvDanhSach.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            Me.grvDanhSach.OptionsView.ShowGroupPanel = False
            '
            'pnlBottom
            '
            Me.pnlBottom.BackColor = System.Drawing.Color.Transparent
            Me.pnlBottom.Controls.Add(Me.grpThongTin)
            Me.pnlBottom.Controls.Add(Me.cmdAdd)
            Me.pnlBottom.Controls.Add(Me.cmdEdit)
            Me.pnlBottom.Controls.Add(Me.cmdDelete)
            Me.pnlBottom.Controls.Add(Me.btnLuu)
            Me.pnlBottom.Controls.Add(Me.btnHuy)
            Me.pnlBottom.Controls.Add(Me.cmdClose)
            Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.pnlBottom.Location = New System.Drawing.Point(0, 380)
            Me.pnlBottom.Name = "pnlBottom"
            Me.pnlBottom.Size = New System.Drawing.Size(900, 120)
            Me.pnlBottom.TabIndex = 1
            '
            'grpThongTin
            '
            Me.grpThongTin.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.grpThongTin.Location = New System.Drawing.Point(8, 4)
            Me.grpThongTin.Name = "grpThongTin"
            Me.grpThongTin.Size = New System.Drawing.Size(884, 70)
            Me.grpThongTin.TabIndex = 0
            Me.grpThongTin.TabStop = False
            Me.grpThongTin.Text = "Thông tin"
            '
            'cmdAdd
            '
            Me.cmdAdd.Location = New System.Drawing.Point(300, 80)
            Me.cmdAdd.Name = "cmdAdd"
            Me.cmdAdd.Size = New System.Drawing.Size(89, 30)
            Me.cmdAdd.TabIndex = 1
            Me.cmdAdd.Text = "Thêm"
            '
            'cmdEdit
            '
            Me.cmdEdit.Location = New System.Drawing.Point(400, 80)
            Me.cmdEdit.Name = "cmdEdit"
            Me.cmdEdit.Size = New System.Drawing.Size(89, 30)
            Me.cmdEdit.TabIndex = 2
            Me.cmdEdit.Text = "Sửa"
            '
            'cmdDelete
            '
            Me.cmdDelete.Location = New System.Drawing.Point(500, 80)
            Me.cmdDelete.Name = "cmdDelete"
            Me.cmdDelete.Size = New System.Drawing.Size(89, 30)
            Me.cmdDelete.TabIndex = 3
            Me.cmdDelete.Text = "Xóa"
            '
            'btnLuu
            '
            Me.btnLuu.Location = New System.Drawing.Point(600, 80)
            Me.btnLuu.Name = "btnLuu"
            Me.btnLuu.Size = New System.Drawing.Size(89, 30)
            Me.btnLuu.TabIndex = 4
            Me.btnLuu.Text = "Lưu"
            '
            'btnHuy
            '
            Me.btnHuy.Location = New System.Drawing.Point(700, 80)
            Me.btnHuy.Name = "btnHuy"
            Me.btnHuy.Size = New System.Drawing.Size(89, 30)
            Me.btnHuy.TabIndex = 5
            Me.btnHuy.Text = "Hủy"
            '
            'cmdClose
            '
            Me.cmdClose.Location = New System.Drawing.Point(800, 80)
            Me.cmdClose.Name = "cmdClose"
            Me.cmdClose.Size = New System.Drawing.Size(89, 30)
            Me.cmdClose.TabIndex = 6
            Me.cmdClose.Text = "Thoát"
            '
            'ErrorProvider1
            '
            Me.ErrorProvider1.ContainerControl = Me
            '
            'frmESS_DMBase
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(900, 500)
            Me.Controls.Add(Me.grcDanhSach)
            Me.Controls.Add(Me.pnlBottom)
            Me.Name = "frmESS_DMBase"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "DANH MỤC"
            CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
            Me.pnlBottom.ResumeLayout(False)
            CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
        Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
        Friend WithEvents pnlBottom As System.Windows.Forms.Panel
        Friend WithEvents grpThongTin As System.Windows.Forms.GroupBox
        Friend WithEvents cmdAdd As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents cmdEdit As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents btnLuu As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents btnHuy As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    End Class
End Namespace
