' Lets the user pick a document type, year, faculty and programme, then previews a report of
' students that shows whether each has submitted that document. On load, Fill_combo fills every
' combo. Any change to cmbHe or cmbNam_hoc refills cmbLoaiGiay through HienTGhigiayTo. btnTongHop
' first runs CheckInputData, then loads two tables through the form-level obj. It marks each
' student row by matching ID_sv against the submitted list in dt, adds display columns and opens
' rpt_STU_NVQS in preview.
Imports ESS.BLL.BLL
Imports ESS.DAL.DAL
Imports ESS.Util
Imports ESS.Library
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports ESS.Entity.ENT
Public Class frmESS_NVQS
    ''' <summary>
    ''' Form-level business object used only by the report button. Fill_combo and HienTGhigiayTo
    ''' declare their own local obj of another class, which hides this field inside those methods.
    ''' </summary>
    Dim obj As New LoaiGiayTo_BLL
    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub

    Private Sub Fill_combo()
        Add_Nam(Me.cmbNam_hoc)
        Dim obj As New DanhMuc_BLL
        Dim dv As DataView
        dv = obj.DanhMuc_Load("STU_Khoa", "ID_khoa", "Ten_khoa").DefaultView
        FillCombo_ZALNEREL(Me.cmbKhoa, dv)
        dv = obj.DanhMuc_Load("STU_He", "ID_he", "Ten_he").DefaultView
        FillCombo_ZALNEREL(Me.cmbHe, dv)

        ' This full list is replaced once the programme or year selection changes.
        dv = obj.DanhMuc_Load("STU_LoaiGiayTo", "ID_giay_to", "Ten_giay_to").DefaultView
        FillCombo_ZALNEREL(Me.cmbLoaiGiay, dv)
    End Sub

    ''' <summary>
    ''' The handler passes the year combo's value as the second argument, and both values are
    ''' concatenated into the WHERE clause, so cmbLoaiGiay then lists only rows matching that
    ''' programme and that year.
    ''' </summary>
    Public Sub HienTGhigiayTo(ByVal idHe As Integer, ByVal idHe_ As Integer)
        Dim dv1 As DataView
        Try
            Dim obj As New DanhMuc_BLL
            dv1 = obj.DanhMuc_Load("SELECT ID_giay_to,Ten_giay_to FROM STU_LoaiGiayTo WHERE ID_he=" & idHe.ToString & " AND Nam_nhap_hoc=" & idHe_.ToString & "").DefaultView
            FillCombo_ZALNEREL(Me.cmbLoaiGiay, dv1)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    Private Function CheckInputData() As Boolean
        Dim focusCtl As Control = Nothing

        If ErrorProvider1 IsNot Nothing Then ErrorProvider1.Dispose()
        ' A SelectedValue below zero counts as no selection. Each failing check flags its own
        ' control, but focusCtl keeps only the first failure in this order, so focus lands on the
        ' earliest missing field.
        If cmbLoaiGiay.SelectedValue < 0 Then SetErrPro(cmbLoaiGiay, ErrorProvider1, "Bạn hãy chọn loại giấy tờ !", ErrorIconAlignment.MiddleLeft) : If focusCtl Is Nothing Then focusCtl = cmbLoaiGiay
        If cmbNam_hoc.SelectedValue < 0 Then SetErrPro(cmbNam_hoc, ErrorProvider1, "Bạn hãy chọn năm học !", ErrorIconAlignment.MiddleLeft) : If focusCtl Is Nothing Then focusCtl = cmbNam_hoc
        If cmbKhoa.Text.Trim = "" Then SetErrPro(cmbKhoa, ErrorProvider1, "Bạn hãy chọn khoa !", ErrorIconAlignment.MiddleLeft) : If focusCtl Is Nothing Then focusCtl = cmbKhoa
        If cmbHe.Text.Trim = "" Then SetErrPro(cmbHe, ErrorProvider1, "Bạn hãy chọn hệ !", ErrorIconAlignment.MiddleLeft) : If focusCtl Is Nothing Then focusCtl = cmbHe

        ' Any flagged control stops the report: the user gets a beep and a message, the first bad
        ' field gets focus, and the caller exits.
        If focusCtl IsNot Nothing Then
            Beep()
            Dim _mgs As String = "Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh"
            Thongbao(_mgs, MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            focusCtl.Focus()
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Fill_combo runs once here, so every combo has a list before the user can make selections or
    ''' press the report button.
    ''' </summary>
    Private Sub frmESS_TongHopDoiTuongTroCap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Fill_combo()
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the submitted-student table from the most recent report click; it stays on the form
    ''' between clicks.
    ''' </summary>
    Dim dt As DataTable = Nothing
    Private Sub btnTroCap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTongHop.Click
        Try
            If Not CheckInputData() Then Exit Sub
            dt = obj.DanhSachNopChuyenNVQS_ZALNEREL(Me.cmbLoaiGiay.SelectedValue, Me.cmbNam_hoc.SelectedValue, Me.cmbKhoa.SelectedValue, Me.cmbHe.SelectedValue)
            Dim dts As DataTable = obj.DanhSachChuyenNVQS_ZALNEREL(Me.cmbNam_hoc.SelectedValue, Me.cmbKhoa.SelectedValue, Me.cmbHe.SelectedValue)
            dts.Columns.Add("Da_nop", GetType(String))
            dts.Columns.Add("Chua_nop", GetType(String))
            dts.Columns.Add("Gioi_tinh", GetType(String))
            dts.Columns.Add("Noi_sinh", GetType(String))
            ' For each student, scan dt for the same ID_sv and stop at the first match. Exactly
            ' one of Da_nop or Chua_nop is filled, and the other stays empty. For example, with
            ' students 5, 7 and 9 and only 7 in dt, student 7 gets "Đã nộp" and 5 and 9 get "Chưa
            ' nộp".
            For i As Integer = 0 To dts.Rows.Count - 1
                Dim chk As Boolean = False
                For j As Integer = 0 To dt.Rows.Count - 1
                    If dts.Rows(i)("ID_sv") = dt.Rows(j)("ID_sv") Then
                        chk = True
                        Exit For
                    Else
                        chk = False
                    End If
                Next
                If chk = True Then
                    dts.Rows(i)("Da_nop") = "Đã nộp"
                Else
                    dts.Rows(i)("Chua_nop") = "Chưa nộp"
                End If

                ' ID_gioi_tinh 0 maps to "Nam"; every other value maps to "Nữ".
                If dts.Rows(i)("ID_gioi_tinh") = 0 Then
                    dts.Rows(i)("Gioi_tinh") = "Nam"
                Else
                    dts.Rows(i)("Gioi_tinh") = "Nữ"
                End If

                ' Noi_sinh is set only when Xa_phuong_tt has text, joining ward, district and
                ' province with hyphens. Otherwise the column stays empty.
                If dts.Rows(i)("Xa_phuong_tt").ToString <> "" Then
                    dts.Rows(i)("Noi_sinh") = dts.Rows(i)("Xa_phuong_tt").ToString + "-" + dts.Rows(i)("Ten_huyen").ToString + "-" + dts.Rows(i)("Ten_tinh").ToString
                End If
            Next

            ' The report gets the filtered view plus the displayed faculty and programme texts,
            ' not their IDs.
            Dim rpt As New rpt_STU_NVQS(dts.DefaultView, cmbKhoa.Text, Me.cmbHe.Text)
            rpt.ShowPreview()
        Catch ex As Exception
            Throw (ex)
        End Try


    End Sub

    ''' <summary>
    ''' One handler serves both combos, and it reads both current selections each time, so the
    ''' reload always pairs the changed value with the other combo's present value.
    ''' </summary>
    Private Sub cmbHe_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHe.SelectedValueChanged, cmbNam_hoc.SelectedValueChanged
        Try
            ' The document type list depends on both the programme and the selected year, so
            ' changing either one reloads it.
            HienTGhigiayTo(Me.cmbHe.SelectedValue, Me.cmbNam_hoc.SelectedValue)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub
End Class
