''' <summary>
''' Builds a per-faculty report of scholarship and commendation counts for one school year. The
''' constructor stamps the signing place and today's date, sets the given DataView as the report's
''' data source, and sums the scholarship and commendation columns over all rows into total labels.
''' Binding then ties per-row controls to those same columns. The totals are computed once, at
''' construction.
''' </summary>
Public Class rptHocBongKhenThuong

    Public Sub New(ByVal dv As DataView, ByVal Nam_hoc As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim Dday, Dmonth As String
        ' Day and month are zero-padded to two digits, so day 5 shows as "05".
        Dday = IIf(Date.Now.Day < 10, "0" + Date.Now.Day.ToString(), Date.Now.Day.ToString())
        Dmonth = IIf(Date.Now.Month < 10, "0" + Date.Now.Month.ToString(), Date.Now.Month.ToString())
        Tieu_de_noi_ky.Text = gTieu_de_noi_ki + ", ngày " + Dday + " tháng " + Dmonth + " năm " + Date.Now.Year.ToString
        Tieu_de_chuc_danh_1.Text = gTieu_de_chuc_danh1
        Tieu_de_nguoi_ki_1.Text = gTieu_de_nguoi_ki1
        Me.Nam_hoc.Text = Nam_hoc
        Me.DataSource = dv
        Dim Tong_HB As Integer = 0, Tong_KhenThuong As Integer = 0, HBGioi As Integer = 0, HBKha As Integer = 0, HBXS As Integer = 0
        For Each row As DataRow In dv.ToTable.Rows
            ' Each sum has its own Try, so a row whose values can't be added (such as a DBNull)
            ' drops out of that one total only. The running total keeps its earlier value, and the
            ' other sums go on.
            Try
                HBGioi = HBGioi + row("HK1_2") + row("HK2_2")
            Catch ex As Exception
            End Try
            Try
                HBKha = HBKha + row("HK1_1") + row("HK2_1")
            Catch ex As Exception
            End Try
            Try
                HBXS = HBXS + row("HK1_3") + row("HK2_3")
            Catch ex As Exception
            End Try
            Try
                Tong_KhenThuong = Tong_KhenThuong + row("SL_Kha") + row("SL_Gioi") + row("SL_XS")
            Catch ex As Exception
            End Try
        Next
        ' The scholarship total adds all three tiers over both semesters. Commendations are kept
        ' apart in Tong_KhenThuong.
        Tong_HB = HBGioi + HBKha + HBXS
        Sl_Gioi.Text = HBGioi
        SL_Kha.Text = HBKha
        SL_XS.Text = HBXS
        Me.Tong_HB.Text = Tong_HB
        Me.Tong_KhenThuong.Text = Tong_KhenThuong
        ' This must run after DataSource is set, because every binding reads Me.DataSource.
        Binding()
    End Sub

    Private Sub Binding()
        ' Suffix _1 maps to Kha, _2 to Gioi and _3 to XS, as in the constructor's sums. Each
        ' column feeds two controls.
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")

        HK1_HBGioi.DataBindings.Add("Text", Me.DataSource, "HK1_2")
        HK1_HBKha.DataBindings.Add("Text", Me.DataSource, "HK1_1")
        HK1_HBXS.DataBindings.Add("Text", Me.DataSource, "HK1_3")

        HK2_HBGioi.DataBindings.Add("Text", Me.DataSource, "HK2_2")
        HK2_HBKha.DataBindings.Add("Text", Me.DataSource, "HK2_1")
        HK2_HBXS.DataBindings.Add("Text", Me.DataSource, "HK2_3")

        KT_Kha.DataBindings.Add("Text", Me.DataSource, "SL_Kha")
        KT_Gioi.DataBindings.Add("Text", Me.DataSource, "SL_Gioi")
        KT_XS.DataBindings.Add("Text", Me.DataSource, "SL_XS")


        SHK1_Gioi.DataBindings.Add("Text", Me.DataSource, "HK1_2")
        SHK1_Kha.DataBindings.Add("Text", Me.DataSource, "HK1_1")
        SHK1_XS.DataBindings.Add("Text", Me.DataSource, "HK1_3")

        SHK2_Gioi.DataBindings.Add("Text", Me.DataSource, "HK2_2")
        SHK2_Kha.DataBindings.Add("Text", Me.DataSource, "HK2_1")
        SHK2_XS.DataBindings.Add("Text", Me.DataSource, "HK2_3")

        SKT_Kha.DataBindings.Add("Text", Me.DataSource, "SL_Kha")
        SKT_Gioi.DataBindings.Add("Text", Me.DataSource, "SL_Gioi")
        SKT_XuatSac.DataBindings.Add("Text", Me.DataSource, "SL_XS")


    End Sub

End Class
