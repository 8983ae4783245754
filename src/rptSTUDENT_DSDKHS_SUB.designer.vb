<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSTUDENT_DSDKHS_SUB
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Visual Studio Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Studio Designer
    'It can be modified using the Visual Studio Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_HS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_dien_thoai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xom = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xa_phuong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Quan_huyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tinh_tp = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.He_dt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Username_tiep_nhan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.Detail.HeightF = 32.29!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 8.7!)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(1095.0!, 32.29!)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ma_HS, Me.Ho_ten, Me.Ngay_sinh, Me.Gioi_tinh, Me.So_dien_thoai, Me.Xom, Me.Xa_phuong, Me.Quan_huyen, Me.Tinh_tp, Me.Nganh, Me.He_dt, Me.Username_tiep_nhan})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.StylePriority.UseBorders = False
        Me.XrTableRow13.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Name = "STT"
        Me.STT.Text = "1"
        Me.STT.Weight = 0.08213966313840054R
        '
        'Ma_HS
        '
        Me.Ma_HS.Name = "Ma_HS"
        Me.Ma_HS.Text = "001"
        Me.Ma_HS.Weight = 0.19201189108081607R
        '
        'Ho_ten
        '
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 0, 0, 0, 100.0!)
        Me.Ho_ten.StylePriority.UsePadding = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Trần Thị Bích Ngọc"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ho_ten.Weight = 0.4206479732151115R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Text = "01/01/1990"
        Me.Ngay_sinh.Weight = 0.20700719966458708R
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.Text = "Nam"
        Me.Gioi_tinh.Weight = 0.1246034515251765R
        '
        'So_dien_thoai
        '
        Me.So_dien_thoai.Multiline = True
        Me.So_dien_thoai.Name = "So_dien_thoai"
        Me.So_dien_thoai.Weight = 0.18975163154566277R
        '
        'Xom
        '
        Me.Xom.Name = "Xom"
        Me.Xom.Text = "Xóm 1"
        Me.Xom.Weight = 0.3557191022506413R
        '
        'Xa_phuong
        '
        Me.Xa_phuong.Name = "Xa_phuong"
        Me.Xa_phuong.Text = "Phường Mẫu"
        Me.Xa_phuong.Weight = 0.27297880586846063R
        '
        'Quan_huyen
        '
        Me.Quan_huyen.Name = "Quan_huyen"
        Me.Quan_huyen.Text = "Quận Mẫu"
        Me.Quan_huyen.Weight = 0.3263187000039491R
        '
        'Tinh_tp
        '
        Me.Tinh_tp.Name = "Tinh_tp"
        Me.Tinh_tp.Text = "Tỉnh Mẫu"
        Me.Tinh_tp.Weight = 0.2452209418648773R
        '
        'Nganh
        '
        Me.Nganh.Name = "Nganh"
        Me.Nganh.Text = "1"
        Me.Nganh.Weight = 0.15533527963136598R
        '
        'He_dt
        '
        Me.He_dt.Name = "He_dt"
        Me.He_dt.Text = "Cao đẳng nghề"
        Me.He_dt.Weight = 0.25387685911104396R
        '
        'Username_tiep_nhan
        '
        Me.Username_tiep_nhan.Name = "Username_tiep_nhan"
        Me.Username_tiep_nhan.Weight = 0.3679000694007254R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptSTUDENT_DSDKHS_SUB
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(42, 30, 0, 0)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "10.1"
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_HS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_dien_thoai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xom As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xa_phuong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Quan_huyen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tinh_tp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents He_dt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Username_tiep_nhan As DevExpress.XtraReports.UI.XRTableCell
End Class
