<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ThongKeSiSoSinhVien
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
        Me.btnTheoKhoa = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHe = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'btnTheoKhoa
        '
        Me.btnTheoKhoa.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.btnTheoKhoa.Appearance.Options.UseFont = True
        Me.btnTheoKhoa.Location = New System.Drawing.Point(73, 25)
        Me.btnTheoKhoa.Name = "btnTheoKhoa"
        Me.btnTheoKhoa.Size = New System.Drawing.Size(407, 32)
        Me.btnTheoKhoa.TabIndex = 0
        Me.btnTheoKhoa.Text = "Thống kê sĩ số sinh viên theo Khóa học"
        '
        'btnHe
        '
        Me.btnHe.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.btnHe.Appearance.Options.UseFont = True
        Me.btnHe.Location = New System.Drawing.Point(73, 75)
        Me.btnHe.Name = "btnHe"
        Me.btnHe.Size = New System.Drawing.Size(407, 32)
        Me.btnHe.TabIndex = 0
        Me.btnHe.Text = "Thống kê sĩ số sinh viên theo Hệ đào tạo"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(73, 126)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(407, 32)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Thống kê sĩ số sinh viên theo Khoa"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(73, 172)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(407, 32)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Thống kê sĩ số sinh viên theo Nghề đào tạo"
        '
        'frmESS_ThongKeSiSoSinhVien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 261)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.btnHe)
        Me.Controls.Add(Me.btnTheoKhoa)
        Me.Name = "frmESS_ThongKeSiSoSinhVien"
        Me.Text = "Thống kê sĩ số sinh viên"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTheoKhoa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHe As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
