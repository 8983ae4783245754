' Stand-in for DevExpress reporting: the preview window. It shows the pages of a report one at a
' time, with zoom, page moves, Print (page images into XtraReport.PrintFolder) and Close. Its
' captions come from PreviewLocalizer.Active.

Imports DevExpress.XtraPrinting.Localization
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting.Preview

    Public Class PrintPreviewFormEx
        Inherits Form

        Private _report As XtraReport
        Private _pageIndex As Integer
        Private _zoom As Single = 1
        Private ReadOnly _tools As New ToolStrip()
        Private ReadOnly _status As New StatusStrip()
        Private ReadOnly _statusText As New ToolStripStatusLabel()
        Private ReadOnly _view As New Panel()
        Private ReadOnly _picture As New PictureBox()

        Public Sub New()
            Dim loc As PreviewLocalizer = PreviewLocalizer.Active
            Text = loc.GetLocalizedString(PreviewStringId.PreviewForm_Caption)
            Size = New Size(1000, 760)
            StartPosition = FormStartPosition.CenterScreen

            _view.Dock = DockStyle.Fill
            _view.AutoScroll = True
            _view.BackColor = Color.DimGray
            _picture.SizeMode = PictureBoxSizeMode.AutoSize
            _picture.Location = New Point(10, 10)
            _view.Controls.Add(_picture)

            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_Print), AddressOf PrintPages))
            _tools.Items.Add(New ToolStripSeparator())
            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_ZoomIn), Sub() SetZoom(_zoom * 1.25!)))
            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_ZoomOut), Sub() SetZoom(_zoom / 1.25!)))
            _tools.Items.Add(New ToolStripSeparator())
            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_FirstPage), Sub() ShowPage(0)))
            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_PreviousPage), Sub() ShowPage(_pageIndex - 1)))
            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_NextPage), Sub() ShowPage(_pageIndex + 1)))
            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_LastPage), Sub() ShowPage(Integer.MaxValue)))
            _tools.Items.Add(New ToolStripSeparator())
            _tools.Items.Add(NewButton(loc.GetLocalizedString(PreviewStringId.TB_TTip_Close), Sub() Close()))
            _status.Items.Add(_statusText)

            Controls.Add(_view)
            Controls.Add(_tools)
            Controls.Add(_status)
        End Sub

        Private Shared Function NewButton(ByVal caption As String, ByVal click As Action) As ToolStripButton
            Dim button As New ToolStripButton(caption)
            button.DisplayStyle = ToolStripItemDisplayStyle.Text
            AddHandler button.Click, Sub(sender, e) click()
            Return button
        End Function

        ''' <summary>The report shown; its pages are made when it has none yet.</summary>
        Public Property Report As XtraReport
            Get
                Return _report
            End Get
            Set(ByVal value As XtraReport)
                _report = value
                If _report.Pages Is Nothing Then _report.CreateDocument()
                Dim name As String = If(String.IsNullOrEmpty(_report.Name), _report.GetType().Name, _report.Name)
                Text = PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.PreviewForm_Caption) & " - " & name
                ShowPage(0)
            End Set
        End Property

        Private Sub SetZoom(ByVal zoom As Single)
            _zoom = Math.Max(0.25!, Math.Min(zoom, 4))
            ShowPage(_pageIndex)
        End Sub

        Private Sub ShowPage(ByVal index As Integer)
            If _report Is Nothing OrElse _report.Pages.Count = 0 Then
                _statusText.Text = String.Format(PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.SB_PageOfPages), 0, 0)
                Return
            End If
            _pageIndex = Math.Max(0, Math.Min(index, _report.Pages.Count - 1))
            Dim old As Image = _picture.Image
            _picture.Image = _report.Pages(_pageIndex).ToBitmap(_zoom)
            If old IsNot Nothing Then old.Dispose()
            Dim loc As PreviewLocalizer = PreviewLocalizer.Active
            _statusText.Text = String.Format(loc.GetLocalizedString(PreviewStringId.SB_PageOfPages), _pageIndex + 1, _report.Pages.Count) &
                "    " & String.Format(loc.GetLocalizedString(PreviewStringId.SB_Zoom), CInt(_zoom * 100))
        End Sub

        Private Sub PrintPages()
            If _report Is Nothing Then Return
            Dim files As List(Of String) = _report.Print()
            Dim folder As String = IO.Path.GetFullPath(If(String.IsNullOrEmpty(XtraReport.PrintFolder), ".", XtraReport.PrintFolder))
            _statusText.Text = String.Format(PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.Msg_Printed), files.Count, folder)
        End Sub
    End Class

End Namespace
