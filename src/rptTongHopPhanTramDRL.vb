' Builds a report from a caller-supplied DataTable and two title strings, and stamps a signing
' line with today's date and signer texts from mdlCommon. The constructor sets the data source
' before calling Binding, which ties each label's Text to a table column. The second title is
' converted to upper case only when it prints.
Imports ESS.Library.ConstFrmReport
Imports ESS.Entity

Public Class rptTongHopPhanTramDRL

    Public Sub New(ByVal dt As DataTable, ByVal tieuDe As String, ByVal tieuDe2 As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'Info
        Dim ngay As String = IIf(Date.Now.Day < 10, "0" + Date.Now.Day.ToString, Date.Now.Day.ToString)
        Dim thang As String = IIf(Date.Now.Month < 10, "0" + Date.Now.Month.ToString, Date.Now.Month.ToString)
        Tieu_de_noi_ky.Text = mdlCommon.gTieu_de_noi_ki + ", ngày " + ngay + " tháng " + thang + " năm " & Date.Now.Year
        Tieu_de_chuc_danh1.Text = mdlCommon.gTieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = mdlCommon.gTieu_de_nguoi_ki1
        ' This must come before Binding(), which reads Me.DataSource for every binding.
        Me.DataSource = dt
        'Tiêu đề
        Tieu_de.Text = tieuDe
        Tieu_de_2.Text = tieuDe2
        'Binding
        Binding()
    End Sub
    Private Sub Binding()
        Hoc_ky.DataBindings.Add("Text", Me.DataSource, "Hoc_ky")

        SLSX.DataBindings.Add("Text", Me.DataSource, "SL_1")
        SLKha.DataBindings.Add("Text", Me.DataSource, "SL_3")
        SLTot.DataBindings.Add("Text", Me.DataSource, "SL_2")
        SLKem.DataBindings.Add("Text", Me.DataSource, "SL_7")
        SLTBK.DataBindings.Add("Text", Me.DataSource, "SL_4")
        SLYeu.DataBindings.Add("Text", Me.DataSource, "SL_6")
        SLTB.DataBindings.Add("Text", Me.DataSource, "SL_5")

        TLXS.DataBindings.Add("Text", Me.DataSource, "XL_1")
        TLTot.DataBindings.Add("Text", Me.DataSource, "XL_2")
        TLKha.DataBindings.Add("Text", Me.DataSource, "XL_3")
        TLTB.DataBindings.Add("Text", Me.DataSource, "XL_5")
        TLTBK.DataBindings.Add("Text", Me.DataSource, "XL_4")
        TLYeu.DataBindings.Add("Text", Me.DataSource, "XL_6")
        TLKem.DataBindings.Add("Text", Me.DataSource, "XL_7")
    End Sub

    ''' <summary>
    ''' Uppercasing at print time also covers text assigned after construction. The empty Catch
    ''' leaves the text unchanged if anything fails.
    ''' </summary>
    Private Sub Tieu_de_2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Tieu_de_2.BeforePrint
        Try
            Tieu_de_2.Text = Tieu_de_2.Text.ToUpper
        Catch ex As Exception

        End Try

    End Sub
End Class
