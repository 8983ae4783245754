' Lists students for a school year chosen in the combo box, which the form fills with years on
' load. Searching runs a stored procedure with that year and binds the returned table's view to
' the grid. Printing builds a report from whatever view the last search bound.
Imports System.Data.SqlClient
Public Class frmDSSVNopTienChuaPhanLopTheoNam

    Private Sub btnTimKiem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimKiem.Click
        Try
            Dim iParam(0) As SqlParameter
            Dim dtmp As DataTable
            ' The year is sent as the combo box's text, so a typed value that is not in the list
            ' is passed as-is.
            iParam(0) = New SqlParameter("@NamHoc", cbxNamHoc.Text)
            dtmp = ESS.Machine.UDB.SelectTableSP("STU_LoadSinhVienChuaPhanLop_TheoNam", iParam)
            grcDS.DataSource = dtmp.DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub frmDSSVNopTienChuaPhanLopTheoNam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Add_Namhoc(cbxNamHoc)

    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub

    Private Sub btnInDS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInDS.Click
        Try
            Dim dv As DataView
            ' The report gets the same view the grid shows, so it prints the last search's
            ' results.
            dv = CType(grcDS.DataSource, DataView)
            Dim rpt As New STU_DSSV_NopTienChuaPhanLop(dv)
            rpt.Name = "STU_DSSV_NopTienChuaPhanLop"
            Call PrintXtraReport_v2(rpt)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
End Class
