' Applies one scholarship type, chosen from a combo box filled from STU_KKHT, to every student
' record passed in. The constructor stores the term, school year and list. The button handler
' stamps the chosen type on each record, then inserts or updates it.
Imports ESS.DAL
Imports ESS.Entity
Imports ESS.Machine
Public Class frmESS_ChonLoaiHB
    Private listSVHB As List(Of HocBongSinhVien)
    Private mHocKy As Integer = 0
    Private namHoc As String = ""
    Public Sub New(ByVal hockY As Integer, ByVal namHoc As String, ByVal list As List(Of HocBongSinhVien))
        Me.mHocKy = hockY
        Me.namHoc = namHoc
        listSVHB = list
        InitializeComponent()

    End Sub

    Private Sub frmESS_ChonLoaiHB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim table As DataTable = UDB.SelectTable("SELECT * FROM STU_KKHT")
        FillCombo(ComboBox1, table)
    End Sub

    Private Sub btnCapNhatTT_Click(sender As System.Object, e As System.EventArgs) Handles btnCapNhatTT.Click
        Try
            Dim loaiHB As Integer = CInt(ComboBox1.SelectedValue)
            For i = 0 To Me.listSVHB.Count - 1
                Dim hocbong As HocBongSinhVien = Me.listSVHB.Item(i)
                hocbong.ID_kkht = CInt(ComboBox1.SelectedValue)
                Dim hocbongSV As New HocBongSV
                ' Single quotes in namHoc are doubled so the year text can sit inside the quoted
                ' SQL literal.
                Dim sql As String = "SELECT * FROM STU_hoc_bong WHERE ID_sv = " & hocbong.ID_sv & " AND Hoc_ky = " & Me.mHocKy & " AND Nam_hoc = '" & Replace(namHoc, "'", "''") & "'"
                Dim dt As DataTable = UDB.SelectTable(sql)
                ' No row for this student, term and year means insert; otherwise update.
                If dt.Rows.Count = 0 Then
                    hocbongSV.Insert_HB(hocbong)
                Else
                    hocbongSV.Update_HB(hocbong)
                End If

            Next

            MessageBox.Show("Cập nhật thành công", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after every record is written; any exception leaves it open.
            Me.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
