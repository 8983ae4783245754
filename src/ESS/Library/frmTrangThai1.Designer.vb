Namespace Global.ESS.Library
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmTrangThai1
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
            Me.pgbMaster = New System.Windows.Forms.ProgressBar()
            Me.pgbSlave = New System.Windows.Forms.ProgressBar()
            Me.SuspendLayout()
            '
            'pgbMaster
            '
            Me.pgbMaster.Location = New System.Drawing.Point(12, 12)
            Me.pgbMaster.Name = "pgbMaster"
            Me.pgbMaster.Size = New System.Drawing.Size(360, 20)
            Me.pgbMaster.TabIndex = 0
            '
            'pgbSlave
            '
            Me.pgbSlave.Location = New System.Drawing.Point(12, 40)
            Me.pgbSlave.Name = "pgbSlave"
            Me.pgbSlave.Size = New System.Drawing.Size(360, 20)
            Me.pgbSlave.TabIndex = 1
            '
            'frmTrangThai1
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(384, 72)
            Me.ControlBox = False
            Me.Controls.Add(Me.pgbSlave)
            Me.Controls.Add(Me.pgbMaster)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.Name = "frmTrangThai1"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Đang xử lý..."
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents pgbMaster As System.Windows.Forms.ProgressBar
        Friend WithEvents pgbSlave As System.Windows.Forms.ProgressBar
    End Class
End Namespace
