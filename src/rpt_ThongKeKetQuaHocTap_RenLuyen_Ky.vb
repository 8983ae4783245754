''' <summary>
''' Builds a DevExpress report of per-row student counts grouped under Ten_khoa, with two parallel
''' sets of seven categories: plain count columns and columns ending in _RL. The constructor fills
''' the header labels from global title values, then attaches and sorts the DataView. It then sums
''' every count column over all rows to set fourteen percentage labels, and finally calls Binding,
''' which ties each detail cell and total cell to its column. The percentages are computed once from
''' the whole view, not per group, so they reflect the rows present when the report is constructed.
''' </summary>
Public Class rpt_ThongKeKetQuaHocTap_RenLuyen_Ky
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "Khởi tạo"

    ''' <summary>
    ''' Both arguments are optional, but the body dereferences dv, so callers pass a DataView
    ''' carrying Ten_khoa, Ten_lop, Tong_so_sv and the fourteen So_sv_ count columns;
    ''' Tieu_de_bao_cao becomes the report title text.
    ''' </summary>
    Sub New(Optional ByVal dv As DataView = Nothing, Optional ByVal Tieu_de_bao_cao As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_khoa"))
        ' The signing line is stamped with the machine date at construction, with day and month
        ' unpadded, so a report kept open and printed later still shows the day it was created.
        Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year

        ' Header and signature labels copy module-level g values, so those globals must be set
        ' before the report is constructed; later changes to them do not reach this instance.
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong

        Tieu_de_chuc_danh1.Text = gTieu_de_chuc_danh1
        Tieu_de_nguoi_ky1.Text = gTieu_de_nguoi_ki1

        Tieu_de_bao_cao1.Text = Tieu_de_bao_cao

        ' The view is attached first and sorted right after; sorting by Ten_khoa places each
        ' group's rows together, matching the group field added above.
        Me.DataSource = dv
        dv.Sort = "Ten_khoa"

        '=================================
        'Tong so sinh vien
        Dim Tong_so_sv As Integer
        '=================================
        'Tong so sinh vien xuat sac
        Dim So_sv_XS As Integer
        '=================================
        'Tong so sinh vien gioi
        Dim So_sv_Gioi As Integer
        '=================================
        'Tong so sinh vien kha
        Dim So_sv_Kha As Integer
        '=================================
        'Tong so sinh vien trung binh kha
        Dim So_sv_TBKha As Integer
        '=================================
        ' Tong so sinh vien trung binh
        Dim So_sv_TB As Integer
        '=================================
        ' Tong so sinh vien yeu
        Dim So_sv_Yeu As Integer
        '=================================
        ' Tong so sinh vien kem
        Dim So_sv_Kem As Integer
        '=======================================================
        'So sinh vien: Xuat sac
        Dim So_sv_XS_RL As Integer
        '=======================================================
        ' So sinh vien: Gioi
        Dim So_sv_Gioi_RL As Integer
        '=======================================================
        ' So sinh vien: Kha
        Dim So_sv_Kha_RL As Integer
        '=======================================================
        ' So sinh vien: Trung binh kha
        Dim So_sv_TBKha_RL As Integer
        '=======================================================
        ' So sinh vien: Trung binh
        Dim So_sv_TB_RL As Integer
        '=======================================================
        ' So sinh vien: Yeu
        Dim So_sv_Yeu_RL As Integer
        '=======================================================
        ' So sinh vien: Kem
        Dim So_sv_Kem_RL As Integer
        '================================
        For i As Integer = 0 To dv.Count - 1

            ' Each cell comes back as Object and is converted to Integer by the late-bound
            ' addition, so a DBNull or non-numeric value in any of these columns throws here.
            Tong_so_sv += dv.Item(i)("Tong_so_sv")

            So_sv_XS += dv.Item(i)("So_sv_XS")
            So_sv_Gioi += dv.Item(i)("So_sv_Gioi")
            So_sv_Kha += dv.Item(i)("So_sv_Kha")
            So_sv_TBKha += dv.Item(i)("So_sv_TBKha")
            So_sv_TB += dv.Item(i)("So_sv_TB")
            So_sv_Yeu += dv.Item(i)("So_sv_Yeu")
            So_sv_Kem += dv.Item(i)("So_sv_Kem")

            ' The _RL totals are summed in the same single pass, one running total per column.
            So_sv_XS_RL += dv.Item(i)("So_sv_XS_RL")
            So_sv_Gioi_RL += dv.Item(i)("So_sv_Gioi_RL")
            So_sv_Kha_RL += dv.Item(i)("So_sv_Kha_RL")
            So_sv_TBKha_RL += dv.Item(i)("So_sv_TBKha_RL")
            So_sv_TB_RL += dv.Item(i)("So_sv_TB_RL")
            So_sv_Yeu_RL += dv.Item(i)("So_sv_Yeu_RL")
            So_sv_Kem_RL += dv.Item(i)("So_sv_Kem_RL")

        Next

        ' With no rows, or every Tong_so_sv equal to zero, this block is skipped and the
        ' percentage labels keep the text given in InitializeComponent, avoiding a division by
        ' zero.
        If Tong_so_sv > 0 Then

            ' The / operator yields a Double, so no integer truncation happens: 7 of 40 gives
            ' 17.5, and 3 of 7 gives 42.857..., rounded to one decimal as 42.9, before the Double
            ' is converted to the label's string.
            PT_xs.Text = Math.Round(So_sv_XS / Tong_so_sv * 100, 1)
            PT_Gioi.Text = Math.Round(So_sv_Gioi / Tong_so_sv * 100, 1)
            PT_Kha.Text = Math.Round(So_sv_Kha / Tong_so_sv * 100, 1)
            PT_TBKha.Text = Math.Round(So_sv_TBKha / Tong_so_sv * 100, 1)
            PT_TB.Text = Math.Round(So_sv_TB / Tong_so_sv * 100, 1)
            PT_Yeu.Text = Math.Round(So_sv_Yeu / Tong_so_sv * 100, 1)
            PT_Kem.Text = Math.Round(So_sv_Kem / Tong_so_sv * 100, 1)
            ' The _RL shares use the same Tong_so_sv denominator as the plain set, so each set of
            ' seven reaches 100, apart from rounding, only when its seven counts add up to
            ' Tong_so_sv.
            PT_XS_HK.Text = Math.Round(So_sv_XS_RL / Tong_so_sv * 100, 1)
            PT_Gioi_HK.Text = Math.Round(So_sv_Gioi_RL / Tong_so_sv * 100, 1)
            PT_Kha_HK.Text = Math.Round(So_sv_Kha_RL / Tong_so_sv * 100, 1)
            PT_TBKha_HK.Text = Math.Round(So_sv_TBKha_RL / Tong_so_sv * 100, 1)
            PT_TB_HK.Text = Math.Round(So_sv_TB_RL / Tong_so_sv * 100, 1)
            PT_Yeu_HK.Text = Math.Round(So_sv_Yeu_RL / Tong_so_sv * 100, 1)
            PT_Kem_HK.Text = Math.Round(So_sv_Kem_RL / Tong_so_sv * 100, 1)


        End If

        'Binding============================
        Binding()

    End Sub

#End Region

#Region "Hàm"

    ''' <summary>
    ''' Binds each control's Text to a column of Me.DataSource, so it depends on the constructor
    ''' having assigned the DataSource first; it is called once, at the end of the constructor.
    ''' </summary>
    Sub Binding()
        'Chuỗi đặt biến
        Me.Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")


        Me.Si_so.DataBindings.Add("Text", Me.DataSource, "Tong_so_sv")
        ' Each field is bound to two controls, a detail cell and its Tong_ counterpart, so
        ' renaming a column in the view means changing both lines of the pair.
        Me.Tong_si_so.DataBindings.Add("Text", Me.DataSource, "Tong_so_sv")

        Me.xs.DataBindings.Add("Text", Me.DataSource, "So_sv_XS")
        Me.Tong_XS.DataBindings.Add("Text", Me.DataSource, "So_sv_XS")

        ' HK_ controls take the _RL columns, the same pairing the PT_..._HK percentage labels use
        ' in the constructor.
        Me.HK_XS.DataBindings.Add("Text", Me.DataSource, "So_sv_XS_RL")
        Me.Tong_HK_XS.DataBindings.Add("Text", Me.DataSource, "So_sv_XS_RL")

        Me.Gioi.DataBindings.Add("Text", Me.DataSource, "So_sv_Gioi")
        Me.Tong_Gioi.DataBindings.Add("Text", Me.DataSource, "So_sv_Gioi")

        Me.HK_Gioi.DataBindings.Add("Text", Me.DataSource, "So_sv_Gioi_RL")
        Me.Tong_HK_Gioi.DataBindings.Add("Text", Me.DataSource, "So_sv_Gioi_RL")

        Me.Kha.DataBindings.Add("Text", Me.DataSource, "So_sv_Kha")
        Me.Tong_Kha.DataBindings.Add("Text", Me.DataSource, "So_sv_Kha")

        Me.HK_Kha.DataBindings.Add("Text", Me.DataSource, "So_sv_Kha_RL")
        Me.Tong_HK_Kha.DataBindings.Add("Text", Me.DataSource, "So_sv_Kha_RL")

        Me.TBK.DataBindings.Add("Text", Me.DataSource, "So_sv_TBKha")
        Me.Tong_TBK.DataBindings.Add("Text", Me.DataSource, "So_sv_TBKha")

        Me.HK_TBK.DataBindings.Add("Text", Me.DataSource, "So_sv_TBKha_RL")
        Me.Tong_HK_TBK.DataBindings.Add("Text", Me.DataSource, "So_sv_TBKha_RL")

        Me.TB.DataBindings.Add("Text", Me.DataSource, "So_sv_TB")
        Me.Tong_TB.DataBindings.Add("Text", Me.DataSource, "So_sv_TB")

        Me.HK_TB.DataBindings.Add("Text", Me.DataSource, "So_sv_TB_RL")
        Me.Tong_HK_TB.DataBindings.Add("Text", Me.DataSource, "So_sv_TB_RL")

        Me.Yeu.DataBindings.Add("Text", Me.DataSource, "So_sv_Yeu")
        Me.Tong_Yeu.DataBindings.Add("Text", Me.DataSource, "So_sv_Yeu")

        Me.HK_Yeu.DataBindings.Add("Text", Me.DataSource, "So_sv_Yeu_RL")
        Me.Tong_HK_Yeu.DataBindings.Add("Text", Me.DataSource, "So_sv_Yeu_RL")

        Me.Kem.DataBindings.Add("Text", Me.DataSource, "So_sv_Kem")
        Me.Tong_Kem.DataBindings.Add("Text", Me.DataSource, "So_sv_Kem")

        Me.HK_Kem.DataBindings.Add("Text", Me.DataSource, "So_sv_Kem_RL")
        ' This pair completes the fourteen count-column pairs plus the Tong_so_sv pair; a column
        ' added to the view shows nothing until it gets a binding here.
        Me.Tong_HK_Kem.DataBindings.Add("Text", Me.DataSource, "So_sv_Kem_RL")


    End Sub


#End Region


#Region "Events"


#End Region


End Class
