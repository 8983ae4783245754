<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_TongHopGiayTo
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.lbGiayTo = New System.Windows.Forms.ListBox
        Me.cmbHe = New System.Windows.Forms.ComboBox
        Me.cmbNamNhapHoc = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = Global.DrariRex.My.Resources.Resources.ThongKe
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(391, 92)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(190, 37)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Tổng hợp"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbGiayTo
        '
        Me.lbGiayTo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGiayTo.FormattingEnabled = True
        Me.lbGiayTo.ItemHeight = 19
        Me.lbGiayTo.Location = New System.Drawing.Point(12, 22)
        Me.lbGiayTo.Name = "lbGiayTo"
        Me.lbGiayTo.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbGiayTo.Size = New System.Drawing.Size(364, 403)
        Me.lbGiayTo.TabIndex = 2
        '
        'cmbHe
        '
        Me.cmbHe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbHe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHe.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHe.Location = New System.Drawing.Point(391, 22)
        Me.cmbHe.Name = "cmbHe"
        Me.cmbHe.Size = New System.Drawing.Size(190, 29)
        Me.cmbHe.TabIndex = 90
        '
        'cmbNamNhapHoc
        '
        Me.cmbNamNhapHoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNamNhapHoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNamNhapHoc.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNamNhapHoc.Location = New System.Drawing.Point(391, 57)
        Me.cmbNamNhapHoc.Name = "cmbNamNhapHoc"
        Me.cmbNamNhapHoc.Size = New System.Drawing.Size(190, 29)
        Me.cmbNamNhapHoc.TabIndex = 90
        '
        'frmESS_TongHopGiayTo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 443)
        Me.Controls.Add(Me.cmbNamNhapHoc)
        Me.Controls.Add(Me.cmbHe)
        Me.Controls.Add(Me.lbGiayTo)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmESS_TongHopGiayTo"
        Me.Text = "Tổng hợp giấy tờ còn thiếu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbGiayTo As System.Windows.Forms.ListBox
    Friend WithEvents cmbHe As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNamNhapHoc As System.Windows.Forms.ComboBox
End Class
