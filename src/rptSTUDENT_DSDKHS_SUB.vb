''' <summary>
''' Fills each detail row of a student-record report from the data source and numbers the printed
''' rows in sequence.
''' </summary>
Public Class rptSTUDENT_DSDKHS_SUB
    ''' <summary>
    ''' The counter is shared by every Detail print and is zeroed only when the report object is
    ''' created.
    ''' </summary>
    Dim i As Integer = 0
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' It is incremented before display, so the first row shows 1.
        i = i + 1
        Me.STT.Text = i
    End Sub

    Public Sub binding()
        ' Me.DataSource is read when this call runs, so the data source must be set before binding
        ' is called.
        Me.Ma_HS.DataBindings.Add("Text", Me.DataSource, "Ma_ho_so")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' The date is rendered day-first, so 5 March 2001 prints as 05/03/2001.
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Me.So_dien_thoai.DataBindings.Add("Text", Me.DataSource, "So_dien_thoai")
        Me.Xom.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
        Me.Xa_phuong.DataBindings.Add("Text", Me.DataSource, "Xa_phuong_tt1")
        Me.Quan_huyen.DataBindings.Add("Text", Me.DataSource, "Huyen_tt")
        Me.Tinh_tp.DataBindings.Add("Text", Me.DataSource, "Tinh_tt")
        Me.Nganh.DataBindings.Add("Text", Me.DataSource, "Ma_chuyen_nganh")
        Me.He_dt.DataBindings.Add("Text", Me.DataSource, "He_dt")
        Me.Username_tiep_nhan.DataBindings.Add("Text", Me.DataSource, "Username_tiep_nhan")
    End Sub
End Class
