''' <summary>The layout that the reward and discipline decision forms (frmESS_KhenThuong,
''' frmESS_KyLuat) share: term, year, number, date, kind, form and content of the decision, its
''' students, and the save and close buttons.</summary>
Public Class frmESS_QuyetDinh
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmESS_QuyetDinh_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
