' Lists the scholarship recipients for the semester and academic year chosen in two combo boxes,
' lets the user compute or set award amounts for ticked rows, and writes them back to
' STU_Hoc_Bong. LoadData rebuilds the grid from a stored procedure and adds an unsaved selection
' column "Chon" and a monthly amount column. btnAuto only edits the bound rows in memory, so
' btnCapNhat must run afterwards to persist them. btnAll writes straight to the database. Both
' write paths finish by calling LoadData, which replaces the grid's data with a fresh query.
Imports ESS.Library
Imports ESS.Catalogue
Imports ESS.Machine
Imports ADODB
Imports DevExpress.XtraGrid.Views.Base

Public Class frmESS_DanhSachHB
    ''' <summary>
    ''' Stays False until Load has filled both combos, so combo change events raised before then do
    ''' not call LoadData.
    ''' </summary>
    Dim loader As Boolean = False

    Private Sub btnAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuto.Click
        Dim result As Boolean = MessageBox.Show("Số tiền khuyến khích học bổng sẽ được tính bằng  (học phí) * (hệ số mức học bổng) * (hệ số ưu tiên) . Bạn cần phải click cập nhật để lưu kết quả sau khi gán . Tiếp tục ?", "Thông báo", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes
        If result = False Then Exit Sub

        ' Filtering the bound view limits the loop to ticked rows, and the edits land in the
        ' grid's own table. The filter is reset at the end so every row shows again.
        Dim dt As DataView = grvDanhSach.DataSource
        dt.RowFilter = "Chon = True"

        For i As Integer = 0 To dt.Count - 1
            Dim ck As Integer = 1


            Dim id_kkht As Integer = 0
            Try
                id_kkht = dt.Item(i)("ID_dt_hb")
            Catch ex As Exception
            End Try

            ' Rows with a positive ID_dt_hb other than 39 get a base amount read from STU_kkht
            ' times He_so. Any other row, including one whose ID could not be read and stayed 0,
            ' is priced from its own So_tien times He_so.
            If id_kkht > 0 And id_kkht <> 39 Then
                Dim count As Integer = 0
                count = UDB.SelectTable("SELECT So_tien FROM STU_kkht WHERE ID_kkht = 7").Rows(0).Item(0)
                dt.Item(i)("So_tien_hb") = CInt(count * dt.Item(i)("He_so"))
                dt.Item(i)("Ghi_chu") = dt.Item(i)("Ten_dt_hb")
            Else
                dt.Item(i)("He_so_hbtp") = 1
                Dim so_tien As Integer = 0
                Try
                    ' A failed read of So_tien leaves so_tien at 0, so the amount becomes 0 and
                    ' the note says the fee is unpaid.
                    so_tien = dt.Item(i)("So_tien")
                    dt.Item(i)("Ghi_chu") = ""

                Catch ex As Exception
                    dt.Item(i)("Ghi_chu") = "Chưa đóng học phí kì này"
                End Try
                dt.Item(i)("So_tien_hb") = so_tien * dt.Item(i)("He_so")

            End If
            ' The monthly figure is a quarter of the award. For example, 1,000,000 gives 250,000.
            dt.Item(i)("So_tien_tren_thang") = dt.Item(i)("So_tien_hb") / 4

        Next
        dt.RowFilter = "1=1"
        grcDanhSach.DataSource = dt

    End Sub

    Private Sub frmESS_DanhSachHB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        loader = True
        LoadData()
    End Sub

    Public Sub LoadData()

        ' Integer.Parse throws if the semester combo text is not a whole number.
        Dim hockyID As Integer = Integer.Parse(cmbHoc_ky.Text)
        Dim namhoc As String = cmbNam_hoc.Text

        Dim param(1) As SqlClient.SqlParameter
        param(0) = New SqlClient.SqlParameter("@hocKy", hockyID)
        param(1) = New SqlClient.SqlParameter("@namHoc", namhoc)

        Dim dt As DataTable = UDB.SelectTableSP("STU_LoadDSHocBong", param)
        dt.Columns.Add("Chon", GetType(Boolean))
        dt.Columns.Add("So_tien_tren_thang", GetType(Int32))

        ' Rows start unticked. A row whose So_tien_hb cannot be divided, for example a null value,
        ' keeps an empty monthly amount.
        For i As Integer = 0 To dt.Rows.Count - 1
            dt.Rows(i)("Chon") = False
            Try
                dt.Rows(i)("So_tien_tren_thang") = dt.Rows(i)("So_tien_hb") / 4

            Catch ex As Exception

            End Try

        Next

        Dim dv As DataView = dt.DefaultView
        dv.Sort = "Khoa_hoc , Ten_khoa , Ten_lop"

        grcDanhSach.DataSource = dv

    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoc_ky.SelectedIndexChanged
        If loader Then LoadData()
    End Sub

    Private Sub cmbNam_hoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNam_hoc.SelectedIndexChanged
        If loader Then LoadData()
    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub

    Private Sub btnCapNhat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCapNhat.Click
        ' Saves every row in the current view, whether or not it is ticked.
        Dim dt As DataView = grcDanhSach.DataSource

        Dim loi As Boolean = False
        For i As Integer = 0 To dt.Count - 1
            Dim so_tien As Integer = 0
            Dim so_tien_ctro As Integer = 0
            Try
                Try
                    so_tien_ctro = dt.Item(i)("So_tien_tren_thang")
                Catch ex As Exception
                End Try
                ' A positive monthly value takes precedence. For example, 250,000 saves So_tien =
                ' 1,000,000. Otherwise So_tien_hb is saved unchanged.
                If so_tien_ctro > 0 Then
                    so_tien = 4 * so_tien_ctro
                Else : so_tien = dt.Item(i)("So_tien_hb")
                End If

                Dim sv_id As Integer = dt.Item(i)("ID_sv")

                ' Percentage defaults to 100 and is scaled by He_so_hbtp only when hbtp is true.
                ' For example, a factor of 0.5 saves 50. A failed read keeps 100.
                Dim phantram As Integer = 100
                Try
                    If dt.Item(i)("hbtp") = True Then
                        phantram = phantram * dt.Item(i)("He_so_hbtp")
                    End If
                Catch ex As Exception

                End Try

                Dim ghi_chu As String = ""
                Try
                    ghi_chu = dt.Item(i)("Ghi_chu")
                Catch ex As Exception
                End Try

                Dim sql As String = "UPDATE  STU_Hoc_Bong SET So_tien = " & so_tien & " , Ghi_chu = N'" & Replace(ghi_chu, "'", "''") & "' , Phan_tram_huong = " & phantram & " WHERE ID_sv = " & sv_id & " AND Hoc_ky = " & CInt(cmbHoc_ky.Text) & " AND Nam_hoc = '" & Replace(cmbNam_hoc.Text, "'", "''") & "'"

                UDB.Execute(sql)
            Catch ex As Exception
                loi = True
            End Try

        Next
        If loi Then
            MessageBox.Show("Có dòng chưa cập nhật được", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            MessageBox.Show("Cập nhật thành công", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Reloading replaces any grid edits that were not saved.
        LoadData()
    End Sub

    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged
        Try
            ' Ticks or unticks every row in the current view. If there is no bound view, the
            ' exception is swallowed.
            Dim dt As DataView = grcDanhSach.DataSource
            For i As Integer = 0 To dt.Count - 1
                dt.Item(i)("Chon") = chkAll.Checked
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Try
            If grvDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", vbInformation, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ' The selection column is hidden so it is left out of the export. Finally restores it
            ' even if the export throws.
            Chon.Visible = False
            Dim exObj As ExportToExcel = New ExportToExcel()
            exObj.ExportFromDevGridViewToExcel(grvDanhSach, Nothing, 1, 1, "Arial", 10)
        Catch ex As Exception
            Thongbao(ex.Message, vbInformation, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        Finally
            Chon.Visible = True
        End Try
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            Dim so_tien As Integer = 0
            Try
                ' Invalid text stops the handler before any row is written. A value of 0 or less
                ' is accepted and means each row keeps its own So_tien_hb.
                so_tien = Int32.Parse(TextBox1.Text)
            Catch ex As Exception
                MessageBox.Show("Số tiền không hợp lệ", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End Try
            Dim dv As DataView = mdlCommon.GetFilteredDataView(grcDanhSach)
            ' Works on a copy of the grid's filtered rows, so the "Chon" filter below does not
            ' change what the grid shows.
            Dim dt As DataTable = dv.ToTable

            dv = dt.DefaultView

            dv.RowFilter = "Chon = True"

            For i As Integer = 0 To dv.Count - 1
                Dim so_tien_i_temp As Integer = 0
                Try
                    ' The typed amount is treated as monthly. For example, 500,000 saves 2,000,000
                    ' for every ticked row.
                    If so_tien > 0 Then
                        so_tien_i_temp = 4 * so_tien
                    Else : so_tien_i_temp = dv.Item(i)("So_tien_hb")
                    End If

                    Dim sv_id As Integer = dv.Item(i)("ID_sv")

                    Dim phantram As Integer = 100
                    Try
                        If dv.Item(i)("hbtp") = True Then
                            phantram = phantram * dv.Item(i)("He_so_hbtp")
                        End If
                    Catch ex As Exception

                    End Try

                    Dim ghi_chu As String = ""
                    Try
                        ghi_chu = dv.Item(i)("Ghi_chu")
                    Catch ex As Exception
                    End Try

                    Dim sql As String = "UPDATE  STU_Hoc_Bong SET So_tien = " & so_tien_i_temp & " , Ghi_chu = N'" & Replace(ghi_chu, "'", "''") & "' , Phan_tram_huong = " & phantram & " WHERE ID_sv = " & sv_id & " AND Hoc_ky = " & CInt(cmbHoc_ky.Text) & " AND Nam_hoc = '" & Replace(cmbNam_hoc.Text, "'", "''") & "'"

                    UDB.Execute(sql)
                Catch ex As Exception

                End Try

            Next
            MessageBox.Show("Cập nhật thành công", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            dv.RowFilter = "1=1"
            ' Reloading brings the grid in line with the values just written.
            LoadData()
        Catch ex As Exception

        End Try
    End Sub
End Class
