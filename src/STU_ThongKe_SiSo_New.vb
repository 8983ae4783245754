' Prints a DataView as a tabular report with up to two optional nested groupings, footer cells and
' a signature block. The constructor stores the group field names, sets the data source and group
' fields, and fills the heading and signature texts from its arguments and from shared values. It
' then calls Binding, which attaches each cell to a column by name. At print time the group-header
' handlers format the group values shown in the headers. setTeLop and setGroupVisable can be
' called afterwards to change the class-name cell and the top caption borders.
Imports DevExpress.XtraReports.UI

Public Class STU_ThongKe_SiSo_New
    Private Function CreateChartData(ByVal rowCount As Integer) As DataTable
        Dim chartData As New DataTable("Table1")
        chartData.Columns.Add("Argument", GetType(Integer))
        chartData.Columns.Add("Value", GetType(Integer))

        Dim rnd As New Random()
        Dim chartRow As DataRow = Nothing
        For i As Integer = 0 To rowCount - 1
            chartRow = chartData.NewRow()
            chartRow("Argument") = i
            chartRow("Value") = rnd.Next(100)
            chartData.Rows.Add(chartRow)
        Next i
        Return chartData
    End Function
    
    ''' <summary>
    ''' Overwrites the class-name cell's text, so call it after construction, or the constructor's
    ''' assignments may not win.
    ''' </summary>
    Public Sub setTeLop(ByVal caption As String)
        xrtableCellTenLop.Text = caption
    End Sub
    ''' <summary>
    ''' Kept in fields so Binding and the BeforePrint handlers can reuse the names after the
    ''' constructor returns; an empty string means that grouping level is off.
    ''' </summary>
    Private _groupFieldTop As String
    Private _groupFieldBelow As String
    ''' <summary>
    ''' One detail row per row of dv. The rows are grouped by groupFieldTop, then groupFieldBelow,
    ''' whose values print after topCaption and belowCaption; an empty field name hides its group
    ''' header. Tieu_de1 is the period line under the title and subnote the filter line.
    ''' </summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de1 As String, ByVal groupFieldTop As String, ByVal groupFieldBelow As String, ByVal topCaption As String, ByVal belowCaption As String, ByVal subnote As String)
        InitializeComponent()
        _groupFieldTop = groupFieldTop
        _groupFieldBelow = groupFieldBelow
        Me.DataSource = dv
        ' The header band is hidden and gets no GroupField when its name is empty, so a report can
        ' group at two levels, one level or none.
        grpHeaderTop.Visible = (groupFieldTop <> "")
        grpHeaderBelow.Visible = (groupFieldBelow <> "")
        If groupFieldTop <> "" Then grpHeaderTop.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField(groupFieldTop))
        If groupFieldBelow <> "" Then grpHeaderBelow.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField(groupFieldBelow))
        Me.TopCaption.Text = topCaption
        Me.BelowCaption.Text = belowCaption
        Me.Tieu_de1.Text = Tieu_de1
        Tieu_de_ct.Text = subnote
        ' These heading values come from shared settings rather than arguments, and only some are
        ' uppercased.
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo.ToUpper
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Tieu_de_chuc_danh2.Text = gTieu_de_chuc_danh2.ToUpper
        Tieu_de_chuc_danh4.Text = gTieu_de_chuc_danh4
        nguoi_ky2.Text = gTieu_de_nguoi_ki2
        ' Leaves the day, month and year as dotted blanks to be filled in by hand after printing.
        tableCell2.Text = gTieu_de_noi_ki & ", ngày ..... tháng ..... năm ........"
        ' With no current user object the USERNAME cell keeps whatever text it already had.
        If gobjNguoiDung IsNot Nothing Then USERNAME.Text = gobjNguoiDung.FullName
        ' Must run last: each binding picks up DataSource as it is when Binding runs, so it must
        ' follow the assignment above.
        Binding()
    End Sub
    ''' <summary>
    ''' Only False has an effect: it leaves a bottom border on the top caption and group cell. True
    ''' changes nothing, and nothing here resets a border set earlier.
    ''' </summary>
    Public Sub setGroupVisable(ByVal f As Boolean)
        If Not f Then
            TopCaption.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            grpTop.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        End If
    End Sub
    ''' <summary>
    ''' Call this after DataSource is set, because each binding captures the DataSource as it is at
    ''' call time. The footer cells use the same columns as the detail cells, and their summaries
    ''' run over the whole report.
    ''' </summary>
    Public Sub Binding()
        ' Bound under the same condition that made the matching header visible, so a hidden level
        ' never binds an empty column name.
        If _groupFieldBelow <> "" Then grpBelow.DataBindings.Add("Text", DataSource, _groupFieldBelow)
        If _groupFieldTop <> "" Then grpTop.DataBindings.Add("Text", DataSource, _groupFieldTop)
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Si_so.DataBindings.Add("Text", DataSource, "Si_so")
        Nam.DataBindings.Add("Text", DataSource, "Nam")
        Nu.DataBindings.Add("Text", DataSource, "Nu")
        Cham.DataBindings.Add("Text", DataSource, "Cham")
        Hoa.DataBindings.Add("Text", DataSource, "Hoa")
        Kho_me.DataBindings.Add("Text", DataSource, "Kho_me")
        Khac.DataBindings.Add("Text", DataSource, "Khac")
        Dang_vien.DataBindings.Add("Text", DataSource, "Dang_vien")
        Doan_vien.DataBindings.Add("Text", DataSource, "Doan_vien")

        Phat.DataBindings.Add("Text", DataSource, "Phat")
        Thien_chua.DataBindings.Add("Text", DataSource, "Thien_chua")
        Tinh_lanh.DataBindings.Add("Text", DataSource, "Tinh_lanh")
        Cao_dai.DataBindings.Add("Text", DataSource, "Cao_dai")
        Hoa_hao.DataBindings.Add("Text", DataSource, "Hoa_hao")
        Khac_TG.DataBindings.Add("Text", DataSource, "Khac_TG")
        'Tong

        TSi_so.DataBindings.Add("Text", DataSource, "Si_so")
        TNam.DataBindings.Add("Text", DataSource, "Nam")
        TNu.DataBindings.Add("Text", DataSource, "Nu")
        TCham.DataBindings.Add("Text", DataSource, "Cham")
        THoa.DataBindings.Add("Text", DataSource, "Hoa")
        TKho_me.DataBindings.Add("Text", DataSource, "Kho_me")
        TKhac.DataBindings.Add("Text", DataSource, "Khac")

        ' The footer names differ from the detail names here, but each still reads the same column
        ' as its detail cell.
        Tong_dang.DataBindings.Add("Text", DataSource, "Dang_vien")
        Tong_doan.DataBindings.Add("Text", DataSource, "Doan_vien")

        Tong_phat.DataBindings.Add("Text", DataSource, "Phat")
        Tong_thien_chua.DataBindings.Add("Text", DataSource, "Thien_chua")
        Tong_tinh_lanh.DataBindings.Add("Text", DataSource, "Tinh_lanh")
        Tong_cao_dai.DataBindings.Add("Text", DataSource, "Cao_dai")
        Tong_hoa_hao.DataBindings.Add("Text", DataSource, "Hoa_hao")
        Tong_khac.DataBindings.Add("Text", DataSource, "Khac_TG")
    End Sub
    
    ''' <summary>
    ''' A GroupField is added here only when the band has none, which happens only when the
    ''' constructor got an empty name for this level.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles grpHeaderBelow.BeforePrint
        Dim gr As New DevExpress.XtraReports.UI.GroupField(_groupFieldBelow)
        If grpHeaderBelow.GroupFields.Count = 0 Then grpHeaderBelow.GroupFields.Add(gr)
    End Sub

    Private Sub grpHeaderTop_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles grpHeaderTop.BeforePrint
        If grpHeaderTop.GroupFields.Count = 0 Then grpHeaderTop.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField(_groupFieldTop))
    End Sub

    ''' <summary>
    ''' Turns a value such as "a1" into "  A1", with two leading spaces for indentation. Any
    ''' exception is swallowed, so the cell keeps its bound text unchanged.
    ''' </summary>
    Private Sub grpBelow_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles grpBelow.BeforePrint
        Try
            grpBelow.Text = "  " & grpBelow.Text.ToUpper

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Formats the top-level group value the same way as grpBelow_BeforePrint: uppercased, with two
    ''' leading spaces, and left unchanged on any exception.
    ''' </summary>
    Private Sub grpTop_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles grpTop.BeforePrint
        Try
            grpTop.Text = "  " & grpTop.Text.ToUpper

        Catch ex As Exception

        End Try
    End Sub
End Class
