Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
''' <summary>
''' A Windows form for viewing, adding, editing and deleting STU_ChuyenNganh rows and their linked
''' STU_Nganh rows, shown in a grid with detail text boxes. Load_Form resets the buttons to browse
''' mode, then requeries the table, binds it to the grid and rebinds the text boxes to the same
''' view. Add and Edit unlock the boxes and show btnLuu1 or btnLuu2. Every save, cancel and delete
''' ends by calling Load_Form again, which restores browse mode. The grid's focused row supplies the
''' IDs for edit and delete.
''' </summary>
Public Class frm_DMChuyenNganh_new
    Private Sub Load_Form(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        mdlCommon.SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
        Button()
        LoadData()
    End Sub
    ''' <summary>
    ''' Browse mode: the command buttons are shown, and the save and cancel buttons stay hidden
    ''' until Add or Edit is pressed.
    ''' </summary>
    Private Sub Button()
        cmdAdd.Visible = True
        cmdClose.Visible = True
        cmdEdit.Visible = True
        cmdDelete.Visible = True
        btnLuu1.Visible = False
        btnLuu2.Visible = False
        btnHuy.Visible = False
    End Sub
    Private Sub LoadData()
        Try
            ' If the query fails, the message is shown and the method exits before rebinding, so
            ' the boxes keep their earlier bindings.
            Dim dtbData As DataTable = ESS.Machine.UDB.SelectTable("Select ID_chuyen_nganh,ID_nganh,Ma_chuyen_nganh,Chuyen_nganh,Chuyen_nganh_En,Ma_hs from STU_ChuyenNganh")
            grcDanhSach.DataSource = dtbData.DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The old bindings must be cleared first because Load_Form runs again after each action,
        ' and adding a second binding to the same Text property throws an exception.
        txtMa_nganh.DataBindings.Clear()
        txtTen_nganh.DataBindings.Clear()
        txtTen_nganh_en.DataBindings.Clear()
        txtMa_hs.DataBindings.Clear()
        ' The boxes and the grid share the same DataView as their source, so the boxes show
        ' whichever row is current in that view.
        txtMa_nganh.DataBindings.Add("Text", grcDanhSach.DataSource, "Ma_chuyen_nganh")
        txtTen_nganh.DataBindings.Add("Text", grcDanhSach.DataSource, "Chuyen_nganh")
        txtTen_nganh_en.DataBindings.Add("Text", grcDanhSach.DataSource, "Chuyen_nganh_En")
        txtMa_hs.DataBindings.Add("Text", grcDanhSach.DataSource, "Ma_hs")
        ' The boxes are read-only in browse mode; only cmdAdd or cmdEdit re-enables them.
        txtMa_nganh.Enabled = False
        txtTen_nganh.Enabled = False
        txtTen_nganh_en.Enabled = False
        txtMa_hs.Enabled = False

    End Sub
    ''' <summary>
    ''' Hides Edit and Delete and shows only btnLuu1, so the blank boxes can only be saved as a new
    ''' record.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        txtMa_nganh.Enabled = True
        txtTen_nganh.Enabled = True
        txtTen_nganh_en.Enabled = True
        txtMa_hs.Enabled = True

        txtMa_nganh.Text = ""
        txtTen_nganh.Text = ""
        txtTen_nganh_en.Text = ""
        txtMa_hs.Text = ""
        btnLuu1.Visible = True
        btnHuy.Visible = True
        cmdEdit.Visible = False
        cmdDelete.Visible = False

    End Sub
    ''' <summary>
    ''' Keeps the current row's bound values as the starting point and shows only btnLuu2 for
    ''' saving.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        txtMa_nganh.Enabled = True
        txtTen_nganh.Enabled = True
        txtTen_nganh_en.Enabled = True
        txtMa_hs.Enabled = True

        btnLuu2.Visible = True
        btnHuy.Visible = True
        cmdAdd.Visible = False
        cmdDelete.Visible = False
    End Sub
    ''' <summary>
    ''' Cancel reloads everything from the database, so edits typed into the boxes are discarded.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHuy.Click
        Load_Form(sender, e)
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim strID_chuyen_nganh As String
        ' Exits when the grid has no focused row to read from, for example when it is empty.
        If grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_nganh") Is Nothing Then Exit Sub
        Dim strID_Nganh As String = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_nganh").ToString
        strID_chuyen_nganh = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_chuyen_nganh").ToString
        ' Both deletes go into one string, with the two IDs appended as numeric literals.
        Dim strSQL As String = "Delete from STU_Nganh where ID_nganh = " & strID_Nganh & "Delete from STU_ChuyenNganh where ID_chuyen_nganh = " & strID_chuyen_nganh
        ESS.Machine.UDB.Execute(strSQL)

        txtMa_nganh.Text = ""
        txtTen_nganh.Text = ""
        txtTen_nganh_en.Text = ""
        txtMa_hs.Text = ""
        Load_Form(sender, e)
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub btnLuu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLuu1.Click
        ' Doubling single quotes keeps the text inside the N'...' Unicode literal.
        Dim strsqlSearch As String = "Select * from STU_ChuyenNganh where Ma_chuyen_nganh = N'" & txtMa_nganh.Text.Replace("'", "''") & "'"
        Dim dtbSearch As DataTable = ESS.Machine.UDB.SelectTable(strsqlSearch)
        ' Only the first failing check sets an error: empty code, then empty name, then a
        ' duplicate code.
        If txtMa_nganh.Text = "" Then
            ErrorProvider1.SetError(txtMa_nganh, "Mã ngành không được bỏ trống!")
        ElseIf txtTen_nganh.Text = "" Then
            ErrorProvider1.SetError(txtTen_nganh, "Tên ngành không được bỏ trống!")
        ElseIf dtbSearch.Rows.Count > 0 Then
            ErrorProvider1.SetError(txtMa_nganh, "Mã ngành đã tồn tại!")
        Else
            'Chèn lên bảng Ngành trước
            Dim strSQL As String = "INSERT INTO STU_Nganh(Ma_nganh,Ten_nganh,Ten_nganh_En) VALUES( N'" & txtMa_nganh.Text.Replace("'", "''") & "',N'" & txtTen_nganh.Text.Replace("'", "''") & "',N'" & txtTen_nganh_en.Text.Replace("'", "''") & "')"
            ' Inserts into STU_Nganh only when Lay_ID_Nganh finds no row for this code, so an
            ' existing row is reused. The second call then reads its ID, and Rows(0) expects it to
            ' exist.
            If ESS.Machine.UDB.SelectTableSP("Lay_ID_Nganh", New SqlParameter("Ma_Nganh", txtMa_nganh.Text)).Rows.Count = 0 Then ESS.Machine.UDB.Execute(strSQL)
            Dim dtbSearch_Nganh As DataTable = ESS.Machine.UDB.SelectTableSP("Lay_ID_Nganh", New SqlParameter("Ma_Nganh", txtMa_nganh.Text))
            Dim iD_Nganh As Integer = CInt(dtbSearch_Nganh.Rows(0).Item("ID_Nganh").ToString)
            'Chèn vào bảng chuyên ngành
            Dim strSQL1 As String = "INSERT INTO STU_ChuyenNganh(Ma_chuyen_nganh,Chuyen_nganh,ID_nganh,Chuyen_nganh_En,Ma_hs) VALUES( N'" & txtMa_nganh.Text.Replace("'", "''") & "',N'" & txtTen_nganh.Text.Replace("'", "''") & "'," & iD_Nganh & ",N'" & txtTen_nganh_en.Text.Replace("'", "''") & "',N'" & txtMa_hs.Text.Replace("'", "''") & "')"
            ESS.Machine.UDB.Execute(strSQL1)


            Load_Form(sender, e)
        End If
    End Sub
    Private Sub btnLuu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLuu2.Click
        Dim strsqlSearch As String = "Select * from STU_ChuyenNganh where Ma_chuyen_nganh = N'" & txtMa_nganh.Text.Replace("'", "''") & "'"
        Dim dtbSearch As DataTable = ESS.Machine.UDB.SelectTable(strsqlSearch)
        If txtMa_nganh.Text = "" Then
            ErrorProvider1.SetError(txtMa_nganh, "Mã ngành không được bỏ trống!")
        ElseIf txtTen_nganh.Text = "" Then
            ErrorProvider1.SetError(txtTen_nganh, "Tên ngành không được bỏ trống!")
        ElseIf dtbSearch.Rows.Count > 0 AndAlso dtbSearch.Rows(0).Item("ID_chuyen_nganh").ToString <> grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_chuyen_nganh").ToString Then
            ErrorProvider1.SetError(txtMa_nganh, "Mã ngành đã tồn tại!")
        Else
            Dim iD_chuyen_nganh, iD_Nganh As String
            ' Both IDs come from the focused grid row, so that row must still be the one being
            ' edited.
            iD_Nganh = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_nganh").ToString
            iD_chuyen_nganh = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_chuyen_nganh").ToString
            'Cập nhật lên bảng ngành
            Dim strSQL As String = "Update STU_Nganh SET Ma_nganh = N'" & txtMa_nganh.Text.Replace("'", "''") & "',Ten_nganh =N'" & txtTen_nganh.Text.Replace("'", "''") & "',Ten_nganh_En = N'" & txtTen_nganh_en.Text.Replace("'", "''") & "' where ID_nganh = " & iD_Nganh
            'Cập nhật lên bảng chuyên ngành
            Dim strSQL1 As String = "Update STU_ChuyenNganh SET Ma_chuyen_nganh = N'" & txtMa_nganh.Text.Replace("'", "''") & "',Chuyen_nganh =N'" & txtTen_nganh.Text.Replace("'", "''") & "',Chuyen_nganh_En = N'" & txtTen_nganh_en.Text.Replace("'", "''") & "',Ma_hs = N'" & txtMa_hs.Text.Replace("'", "''") & "'  where ID_chuyen_nganh = " & iD_chuyen_nganh
            ' The two updates run as one joined batch in a single Execute call.
            ESS.Machine.UDB.Execute(strSQL & strSQL1)
            Load_Form(sender, e)
        End If
    End Sub
End Class
