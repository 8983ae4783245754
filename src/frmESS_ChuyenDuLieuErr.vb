''' <summary>
''' Shows a caller-supplied DataTable in a grid and paints a vertical gradient background; the table
''' is kept at construction and bound on Load, so it must not be Nothing.
''' </summary>
Public Class frmESS_ChuyenDuLieuErr

    Private mdt As DataTable

    Public Sub New(ByVal dt As DataTable)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mdt = dt
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmESS_ChuyenDuLieuErr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Binding DefaultView lets the grid sort and filter through the view.
        Me.grcDuLieuErrr.DataSource = mdt.DefaultView
    End Sub

    'BackColor
    Private Sub frmESS_ChuyenDuLieuErr_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim rc As New Rectangle(0, 0, Me.Width, Me.Height)
        ' An angle of 90 runs the gradient top to bottom.
        Dim br As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rc, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(br, 0, 0, Me.Width, Me.Height)
        br.Dispose()

    End Sub
End Class
