<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ThemSinhVien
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
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.cmdSave = New System.Windows.Forms.ToolStripButton()
        Me.cmdClose = New System.Windows.Forms.ToolStripButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMa_sv = New System.Windows.Forms.TextBox()
        Me.lblMa_sv = New System.Windows.Forms.Label()
        Me.txtHo_ten = New System.Windows.Forms.TextBox()
        Me.lblHo_ten = New System.Windows.Forms.Label()
        Me.dtmNgay_sinh = New System.Windows.Forms.DateTimePicker()
        Me.lblNgay_sinh = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblGioi_tinh = New System.Windows.Forms.Label()
        Me.optNu = New System.Windows.Forms.RadioButton()
        Me.optNam = New System.Windows.Forms.RadioButton()
        Me.lblNoi_sinh = New System.Windows.Forms.Label()
        Me.cmbID_Noi_sinh = New System.Windows.Forms.ComboBox()
        Me.lblDoi_tuong = New System.Windows.Forms.Label()
        Me.cmbID_doi_tuong = New System.Windows.Forms.ComboBox()
        Me.lblDoi_tuong_HB = New System.Windows.Forms.Label()
        Me.cmbID_doi_tuong_hb = New System.Windows.Forms.ComboBox()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdSave, Me.cmdClose})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(508, 25)
        Me.ToolStrip.TabIndex = 38
        Me.ToolStrip.Text = "ToolStrip1"
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmdSave.Image = My.Resources.Resources.Save
        Me.cmdSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(53, 22)
        Me.cmdSave.Text = "Lưu"
        '
        'cmdClose
        '
        Me.cmdClose.Image = My.Resources.Resources.Close
        Me.cmdClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(65, 22)
        Me.cmdClose.Text = "Thoát"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(278, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 23)
        Me.Label12.TabIndex = 202
        Me.Label12.Text = "(*)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMa_sv
        '
        Me.txtMa_sv.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtMa_sv.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtMa_sv.ForeColor = System.Drawing.Color.Navy
        Me.txtMa_sv.Location = New System.Drawing.Point(158, 38)
        Me.txtMa_sv.MaxLength = 20
        Me.txtMa_sv.Name = "txtMa_sv"
        Me.txtMa_sv.Size = New System.Drawing.Size(120, 23)
        Me.txtMa_sv.TabIndex = 200
        '
        'lblMa_sv
        '
        Me.lblMa_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblMa_sv.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblMa_sv.ForeColor = System.Drawing.Color.Black
        Me.lblMa_sv.Location = New System.Drawing.Point(37, 38)
        Me.lblMa_sv.Name = "lblMa_sv"
        Me.lblMa_sv.Size = New System.Drawing.Size(115, 23)
        Me.lblMa_sv.TabIndex = 201
        Me.lblMa_sv.Text = "Mã sinh viên:"
        Me.lblMa_sv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtHo_ten
        '
        Me.txtHo_ten.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtHo_ten.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtHo_ten.ForeColor = System.Drawing.Color.Navy
        Me.txtHo_ten.Location = New System.Drawing.Point(158, 67)
        Me.txtHo_ten.MaxLength = 30
        Me.txtHo_ten.Name = "txtHo_ten"
        Me.txtHo_ten.Size = New System.Drawing.Size(318, 23)
        Me.txtHo_ten.TabIndex = 203
        '
        'lblHo_ten
        '
        Me.lblHo_ten.BackColor = System.Drawing.Color.Transparent
        Me.lblHo_ten.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblHo_ten.ForeColor = System.Drawing.Color.Black
        Me.lblHo_ten.Location = New System.Drawing.Point(80, 67)
        Me.lblHo_ten.Name = "lblHo_ten"
        Me.lblHo_ten.Size = New System.Drawing.Size(72, 23)
        Me.lblHo_ten.TabIndex = 204
        Me.lblHo_ten.Text = "Họ và tên:"
        Me.lblHo_ten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtmNgay_sinh
        '
        Me.dtmNgay_sinh.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtmNgay_sinh.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtmNgay_sinh.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmNgay_sinh.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_sinh.Location = New System.Drawing.Point(158, 96)
        Me.dtmNgay_sinh.Name = "dtmNgay_sinh"
        Me.dtmNgay_sinh.ShowCheckBox = True
        Me.dtmNgay_sinh.Size = New System.Drawing.Size(148, 23)
        Me.dtmNgay_sinh.TabIndex = 205
        '
        'lblNgay_sinh
        '
        Me.lblNgay_sinh.BackColor = System.Drawing.Color.Transparent
        Me.lblNgay_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblNgay_sinh.ForeColor = System.Drawing.Color.Black
        Me.lblNgay_sinh.Location = New System.Drawing.Point(70, 96)
        Me.lblNgay_sinh.Name = "lblNgay_sinh"
        Me.lblNgay_sinh.Size = New System.Drawing.Size(82, 23)
        Me.lblNgay_sinh.TabIndex = 206
        Me.lblNgay_sinh.Text = "Ngày sinh:"
        Me.lblNgay_sinh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(482, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 23)
        Me.Label13.TabIndex = 207
        Me.Label13.Text = "(*)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGioi_tinh
        '
        Me.lblGioi_tinh.BackColor = System.Drawing.Color.Transparent
        Me.lblGioi_tinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblGioi_tinh.ForeColor = System.Drawing.Color.Black
        Me.lblGioi_tinh.Location = New System.Drawing.Point(34, 125)
        Me.lblGioi_tinh.Name = "lblGioi_tinh"
        Me.lblGioi_tinh.Size = New System.Drawing.Size(118, 23)
        Me.lblGioi_tinh.TabIndex = 210
        Me.lblGioi_tinh.Text = "Giới tính:"
        Me.lblGioi_tinh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optNu
        '
        Me.optNu.BackColor = System.Drawing.Color.Transparent
        Me.optNu.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.optNu.ForeColor = System.Drawing.Color.Black
        Me.optNu.Location = New System.Drawing.Point(237, 125)
        Me.optNu.Name = "optNu"
        Me.optNu.Size = New System.Drawing.Size(54, 23)
        Me.optNu.TabIndex = 209
        Me.optNu.Text = "Nữ"
        Me.optNu.UseVisualStyleBackColor = False
        '
        'optNam
        '
        Me.optNam.BackColor = System.Drawing.Color.Transparent
        Me.optNam.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.optNam.Location = New System.Drawing.Point(158, 125)
        Me.optNam.Name = "optNam"
        Me.optNam.Size = New System.Drawing.Size(59, 23)
        Me.optNam.TabIndex = 208
        Me.optNam.Text = "Nam"
        Me.optNam.UseVisualStyleBackColor = False
        '
        'lblNoi_sinh
        '
        Me.lblNoi_sinh.BackColor = System.Drawing.Color.Transparent
        Me.lblNoi_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblNoi_sinh.ForeColor = System.Drawing.Color.Black
        Me.lblNoi_sinh.Location = New System.Drawing.Point(70, 155)
        Me.lblNoi_sinh.Name = "lblNoi_sinh"
        Me.lblNoi_sinh.Size = New System.Drawing.Size(82, 23)
        Me.lblNoi_sinh.TabIndex = 212
        Me.lblNoi_sinh.Text = "Nơi sinh:"
        Me.lblNoi_sinh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_Noi_sinh
        '
        Me.cmbID_Noi_sinh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_Noi_sinh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_Noi_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_Noi_sinh.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_Noi_sinh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_Noi_sinh.Location = New System.Drawing.Point(158, 154)
        Me.cmbID_Noi_sinh.MaxDropDownItems = 9
        Me.cmbID_Noi_sinh.Name = "cmbID_Noi_sinh"
        Me.cmbID_Noi_sinh.Size = New System.Drawing.Size(148, 24)
        Me.cmbID_Noi_sinh.TabIndex = 211
        '
        'lblDoi_tuong
        '
        Me.lblDoi_tuong.BackColor = System.Drawing.Color.Transparent
        Me.lblDoi_tuong.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblDoi_tuong.ForeColor = System.Drawing.Color.Black
        Me.lblDoi_tuong.Location = New System.Drawing.Point(3, 185)
        Me.lblDoi_tuong.Name = "lblDoi_tuong"
        Me.lblDoi_tuong.Size = New System.Drawing.Size(149, 23)
        Me.lblDoi_tuong.TabIndex = 214
        Me.lblDoi_tuong.Text = "Đối tượng chính sách:"
        Me.lblDoi_tuong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_doi_tuong
        '
        Me.cmbID_doi_tuong.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_doi_tuong.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_doi_tuong.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_doi_tuong.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_doi_tuong.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_doi_tuong.Location = New System.Drawing.Point(158, 184)
        Me.cmbID_doi_tuong.MaxDropDownItems = 5
        Me.cmbID_doi_tuong.MaxLength = 50
        Me.cmbID_doi_tuong.Name = "cmbID_doi_tuong"
        Me.cmbID_doi_tuong.Size = New System.Drawing.Size(226, 24)
        Me.cmbID_doi_tuong.TabIndex = 213
        '
        'lblDoi_tuong_HB
        '
        Me.lblDoi_tuong_HB.BackColor = System.Drawing.Color.Transparent
        Me.lblDoi_tuong_HB.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblDoi_tuong_HB.ForeColor = System.Drawing.Color.Black
        Me.lblDoi_tuong_HB.Location = New System.Drawing.Point(15, 215)
        Me.lblDoi_tuong_HB.Name = "lblDoi_tuong_HB"
        Me.lblDoi_tuong_HB.Size = New System.Drawing.Size(137, 23)
        Me.lblDoi_tuong_HB.TabIndex = 216
        Me.lblDoi_tuong_HB.Text = "Đối tượng trợ cấp:"
        Me.lblDoi_tuong_HB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_doi_tuong_hb
        '
        Me.cmbID_doi_tuong_hb.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_doi_tuong_hb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_doi_tuong_hb.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_doi_tuong_hb.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_doi_tuong_hb.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_doi_tuong_hb.Location = New System.Drawing.Point(158, 214)
        Me.cmbID_doi_tuong_hb.MaxDropDownItems = 5
        Me.cmbID_doi_tuong_hb.MaxLength = 50
        Me.cmbID_doi_tuong_hb.Name = "cmbID_doi_tuong_hb"
        Me.cmbID_doi_tuong_hb.Size = New System.Drawing.Size(226, 24)
        Me.cmbID_doi_tuong_hb.TabIndex = 215
        '
        'frmESS_ThemSinhVien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 251)
        Me.Controls.Add(Me.lblDoi_tuong_HB)
        Me.Controls.Add(Me.cmbID_doi_tuong_hb)
        Me.Controls.Add(Me.lblDoi_tuong)
        Me.Controls.Add(Me.cmbID_doi_tuong)
        Me.Controls.Add(Me.lblNoi_sinh)
        Me.Controls.Add(Me.cmbID_Noi_sinh)
        Me.Controls.Add(Me.lblGioi_tinh)
        Me.Controls.Add(Me.optNu)
        Me.Controls.Add(Me.optNam)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dtmNgay_sinh)
        Me.Controls.Add(Me.lblNgay_sinh)
        Me.Controls.Add(Me.txtHo_ten)
        Me.Controls.Add(Me.lblHo_ten)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtMa_sv)
        Me.Controls.Add(Me.lblMa_sv)
        Me.Controls.Add(Me.ToolStrip)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmESS_ThemSinhVien"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Thêm sinh viên"
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Public WithEvents cmdSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMa_sv As System.Windows.Forms.TextBox
    Friend WithEvents lblMa_sv As System.Windows.Forms.Label
    Friend WithEvents txtHo_ten As System.Windows.Forms.TextBox
    Friend WithEvents lblHo_ten As System.Windows.Forms.Label
    Public WithEvents dtmNgay_sinh As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblNgay_sinh As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblGioi_tinh As System.Windows.Forms.Label
    Friend WithEvents optNu As System.Windows.Forms.RadioButton
    Friend WithEvents optNam As System.Windows.Forms.RadioButton
    Friend WithEvents lblNoi_sinh As System.Windows.Forms.Label
    Friend WithEvents cmbID_Noi_sinh As System.Windows.Forms.ComboBox
    Friend WithEvents lblDoi_tuong As System.Windows.Forms.Label
    Friend WithEvents cmbID_doi_tuong As System.Windows.Forms.ComboBox
    Friend WithEvents lblDoi_tuong_HB As System.Windows.Forms.Label
    Friend WithEvents cmbID_doi_tuong_hb As System.Windows.Forms.ComboBox
End Class
