' Builds a DevExpress report that prints each record of a DataTable twice, as two matching copies
' of one form. The constructor stores the table as the report's data source, writes the two titles
' and the current year into both copies, and then calls Binding. Binding links each label of the
' first copy, and its twin in the second copy, to the same column, so both copies always show the
' same row. Binding must run after DataSource is set, because it passes that object to every
' binding.
Imports DevExpress.XtraPrinting

Partial Public Class rpt_PhieuNhapHoc_New
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Ho_ten_me through Ho_ten and the Tieu_de1, Tieu_de2 and Nam labels make up the first copy;
    ''' the fields from Ho_ten2 down to Ho_ten_me2 make up the second.
    ''' </summary>
    Friend WithEvents Ho_ten_me As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Sdt_me As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Sdt_bo As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Ho_ten_bo As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Khoa As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Sdt As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents CMND As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Dia_chi_tt As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Dan_toc As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Gioi_tinh1 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Tieu_de2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Nam As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Ho_ten2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Gioi_tinh2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Ngay_sinh2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Dan_toc2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Dia_chi_tt2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents CMND2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Sdt2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Khoa2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Ho_ten_cha2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Sdt_cha2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Sdt_me2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Ho_ten_me2 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' The table row and cells below, and the numbered XrLabel and XrLine fields, get no binding or
    ''' text from the constructor or from Binding.
    ''' </summary>
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow

    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell

    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell

    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell

    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell

    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine

    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Tieu_de11 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Tieu_de22 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents Nam2 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents XrLabel73 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents XrLabel75 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents XrLabel76 As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents XrLabel77 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Both titles default to empty, so omitting them leaves the title labels blank in both copies.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, Optional ByVal Tieu_de1 As String = "", Optional ByVal Tieu_de2 As String = "")

        InitializeComponent()
        Me.DataSource = dt
        ' The parameters share names with the title label fields, so Me is needed to reach the
        ' fields; Tieu_de11 and Tieu_de22 do not clash and need no qualifier.
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2
        Tieu_de11.Text = Tieu_de1
        Tieu_de22.Text = Tieu_de2
        ' The year of both copies comes from the local clock when the report is built, not from the data.
        Nam.Text = DateTime.Now.Year.ToString
        ' Copying from Nam reads the clock only once, so both copies show the same year even if
        ' the report is built at midnight on New Year's Eve.
        Nam2.Text = Nam.Text
        Binding()
    End Sub

    ''' <summary>
    ''' Each binding passes the report's DataSource object, so calling this before the constructor
    ''' sets DataSource would bind to a different or null source.
    ''' </summary>
    Sub Binding()
        ' biding control
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Gioi_tinh1.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        ' If the column holds a date, the format prints it as day/month/year, so 5 March 2001
        ' appears as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Dia_chi_tt.DataBindings.Add("Text", DataSource, "Dia_chi_tt")
        CMND.DataBindings.Add("Text", DataSource, "CMND")
        Sdt.DataBindings.Add("Text", DataSource, "Sdt")
        ' The father labels are named with _bo in this copy and with _cha in the second copy, but
        ' both read the Ho_ten_cha and Sdt_cha columns.
        Ho_ten_bo.DataBindings.Add("Text", DataSource, "Ho_ten_cha")
        Ho_ten_me.DataBindings.Add("Text", DataSource, "Ho_ten_me")
        Sdt_bo.DataBindings.Add("Text", DataSource, "Sdt_cha")
        Sdt_me.DataBindings.Add("Text", DataSource, "Sdt_me")
        Khoa.DataBindings.Add("Text", DataSource, "Ten_khoa")
        ' Visual Basic ignores case, so these lowercase names refer to the second-copy fields
        ' Ho_ten2 and the others declared above.
        ho_ten2.DataBindings.Add("Text", DataSource, "Ho_ten")
        gioi_tinh2.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        ngay_sinh2.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        dan_toc2.DataBindings.Add("Text", DataSource, "Dan_toc")
        dia_chi_tt2.DataBindings.Add("Text", DataSource, "Dia_chi_tt")
        cmnd2.DataBindings.Add("Text", DataSource, "CMND")
        sdt2.DataBindings.Add("Text", DataSource, "Sdt")
        ho_ten_cha2.DataBindings.Add("Text", DataSource, "Ho_ten_cha")
        ho_ten_me2.DataBindings.Add("Text", DataSource, "Ho_ten_me")
        sdt_cha2.DataBindings.Add("Text", DataSource, "Sdt_cha")
        sdt_me2.DataBindings.Add("Text", DataSource, "Sdt_me")
        khoa2.DataBindings.Add("Text", DataSource, "Ten_khoa")



    End Sub

End Class
