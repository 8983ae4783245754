' Form handlers for an admission registration screen. They cascade combo selections: the system
' choice reloads cmbID_nganh, and province, district and commune choices reload the next list
' through FillCombo. Selections also rebuild the address text boxes, generate a file code in
' txtMa_ho_so, tick every document row, and load a photo into pcAnh. Most address and major
' handlers do nothing while Loader is False, so filling the combos programmatically does not start
' the cascade. sinh_ma relies on the form fields mID_he and mMa_ho_so to keep an existing code.
Imports ESS.Catalogue
Imports ESS.Library
Imports ESS.Machine
Imports ESS.Entity
Partial Public Class frmDangKyTuyenSinh
    Inherits System.Windows.Forms.Form

#Region "Declare"

#End Region
#Region "Methods"
    ''' <summary>
    ''' Lists majors joined through STU_Khoa_ChuyenNganh for the pair kcn.ID_khoa and kcn.ID_he.
    ''' Here idchuyenNganh holds the cmbID_khoa value, not a major. On any error the catch leaves
    ''' cmbID_nganh as it was.
    ''' </summary>
    Private Sub cbId_he_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbId_he.SelectedIndexChanged
        Try
            Dim dtbNganh As DataTable
            Dim idchuyenNganh, idhe As Integer
            idchuyenNganh = cmbID_khoa.SelectedValue
            idhe = cbId_he.SelectedValue
            dtbNganh = UDB.SelectTable("Select cn.ID_chuyen_nganh , cn.Chuyen_nganh From STU_ChuyenNganh cn , STU_Khoa_ChuyenNganh kcn Where cn.ID_chuyen_nganh = kcn.ID_chuyen_nganh And kcn.ID_khoa =" & idchuyenNganh & " And kcn.ID_he = " & idhe & " ORDER BY cn.Chuyen_nganh")
            FillCombo(cmbID_nganh, dtbNganh)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds ma_he + ma_chuyen_nganh + two year digits + "." + a three-digit serial. For example,
    ''' Ma_hs values "A" and "B", year 2023 and a highest stored serial of 7 give "AB23.008".
    ''' </summary>
    Private Sub sinh_ma()
        Try
            ' When the chosen system equals a nonzero mID_he, the saved mMa_ho_so is restored
            ' instead of drawing a new number.
            If cbId_he.SelectedValue = mID_he And mID_he <> 0 Then
                txtMa_ho_so.Text = mMa_ho_so
                Exit Sub
            End If
            If cmbNam.Text = "" Then
                Exit Sub
            End If
            If cmbID_nganh.Text = "" Then
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        ' The year text converts implicitly to Integer outside the Try. A non-numeric year raises
        ' to the caller.
        Dim NH As Integer = cmbNam.Text
        Dim idchuyenNganh, idhe As Integer
        idchuyenNganh = cmbID_nganh.SelectedValue
        idhe = cbId_he.SelectedValue
        Dim ma_he, ma_chuyen_nganh As String
        Dim strsql As String
        Dim dt As New DataTable

        ma_he = ""
        ' Rows(0) needs a matching STU_He row, and the next query likewise needs a matching
        ' STU_ChuyenNganh row.
        ma_he = UDB.SelectTable("Select Ma_hs FROM STU_He WHERE ID_he=" & idhe).Rows(0).Item(0).ToString
        ma_chuyen_nganh = UDB.SelectTable("Select Ma_hs FROM STU_ChuyenNganh WHERE ID_chuyen_nganh=" & idchuyenNganh).Rows(0).Item(0)
        ' The SUBSTRING start is the length of both prefixes plus 4, which skips the two year
        ' digits and the dot. In "AB23.008" it starts at position 6 and reads "008".
        strsql = "Select CONVERT(int,SUBSTRING(Ma_Ho_so, LEN('" & ma_he.Replace("'", "''") & "')+ LEN('" & ma_chuyen_nganh.Replace("'", "''") & "') +4  ,3)) AS Ma_hs FROM STU_MAHOSO WHERE ID_he=" & idhe & " AND ID_chuyen_nganh=" & idchuyenNganh & " AND Nam=" & NH & " ORDER BY Ma_hs DESC"
        dt = UDB.SelectTable(strsql)
        Dim i As Integer = 0
        ' DESC ordering puts the highest serial first. With no codes for this system, major and
        ' year, i stays 0 and the first code ends in "001".
        If dt.Rows.Count > 0 Then i = dt.Rows(0).Item("Ma_hs")
        i = i + 1
        Dim stri As String = i.ToString
        Dim j As Integer = stri.Length
        ' Left-pads to three digits, so 8 becomes "008". Serials above 999 keep four digits
        ' unpadded.
        While j <= 2
            stri = "0" & stri
            j += 1
        End While

        ' Substring(2, 2) takes the third and fourth characters of the year, so 2023 gives "23". A
        ' year shorter than four digits raises here.
        txtMa_ho_so.Text = ma_he + ma_chuyen_nganh + NH.ToString.Substring(2, 2) + "." & stri
    End Sub
#End Region
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' Regenerates the code on demand, subject to the same early exits as the automatic call.
        sinh_ma()

    End Sub

    Private Sub txtDia_chi_bao_tin_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDia_chi_bao_tin.Enter
        ' Fills the notice address only when exactly one parent name is present. With both names
        ' or neither, the text is left untouched.
        If txtHT_cha.Text.Trim <> "" And txtHT_me.Text.Trim = "" Then
            txtDia_chi_bao_tin.Text = "Ông " & txtHT_cha.Text & ", " & txtDia_chi.Text
        ElseIf txtHT_cha.Text.Trim = "" And txtHT_me.Text.Trim <> "" Then
            txtDia_chi_bao_tin.Text = "Bà " & txtHT_me.Text & ", " & txtDia_chi.Text
        End If
    End Sub

    Private Sub txtDia_chi_bao_tin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDia_chi_bao_tin.TextChanged

    End Sub

    Private Sub txtDia_chi_THPT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDia_chi_THPT.Enter
        ' Overwrites the field with district and province on every entry, discarding manual edits.
        txtDia_chi_THPT.Text = cmbID_huyen.Text & ", " & cmbID_tinh.Text
    End Sub

    Private Sub txtHo_ten_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        txtHo_ten.Text = autoUpperChar(txtHo_ten.Text)
    End Sub

    Private Sub txtDia_chi_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTonGiao.Leave
        txtDia_chi.Text = autoUpperChar(txtDia_chi.Text)
    End Sub

    Private Sub frmDangKyTuyenSinh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Delete Then
            HandleCombo_Delkey(Me)
        End If
    End Sub

    ''' <summary>
    ''' SimpleButton3 clears cmbID_khu_vuc; the other sender clears cmbID_doi_tuong_TS.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click, SimpleButton3.Click
        ' A bound box set to -1 from a later item falls back to its first item; the second -1 empties it.
        Dim cmb As ComboBox = If(sender Is SimpleButton3, cmbID_khu_vuc, cmbID_doi_tuong_TS)
        cmb.SelectedIndex = -1
        cmb.SelectedIndex = -1

    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        cmbId_nganh_NV2.SelectedIndex = -1

    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        ResetTextBox()
    End Sub

    Private Sub txtDia_chi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            txtDia_chi_bao_tin.Text = txtDia_chi.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Every keystroke re-queries all distinct Ton_giao values and replaces the autocomplete
    ''' source.
    ''' </summary>
    Private Sub txtTonGiao_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTonGiao.TextChanged
        Try
            Dim ACsc As AutoCompleteStringCollection = New AutoCompleteStringCollection
            Dim dtbTonGiao As DataTable = UDB.SelectTable("Select DISTINCT Ton_giao From STU_hososinhvienTemp")
            For Each rowv As DataRow In dtbTonGiao.Rows
                ACsc.Add(rowv("Ton_giao").ToString)
            Next rowv
            txtTonGiao.AutoCompleteCustomSource = ACsc
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A missing or unreadable file leaves pcAnh empty rather than raising.
    ''' </summary>
    Public Sub loadAnh(ByVal pathAnh As String)
        Try
            Me.pcAnh.Image = Image.FromFile(pathAnh)
        Catch ex As Exception
            Me.pcAnh.Image = Nothing
        End Try
    End Sub

    Private Sub File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFile.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Cancelling the dialog keeps the current picture.
            Me.pcAnh.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

#Region "Diachi vv"

    Private Sub cmbID_tinh_SelectedIndexChanged_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbID_tinh.SelectedIndexChanged
        If Not Loader Then Exit Sub
        If cmbID_tinh.Text.Trim <> "" Then
            ' Reloads districts for the chosen province, then rebuilds the residence address from
            ' the still-shown commune and district texts.
            FillCombo(Me.cmbID_huyen, "SELECT ID_huyen,Ten_huyen FROM STU_HUYEN WHERE ID_tinh='" & cmbID_tinh.SelectedValue & "'")
            SetDiaChiTT()
        End If
    End Sub
    Private Sub SetDiaChiTT()
        If Not Loader Then Exit Sub
        ' Separators appear only after non-empty parts. Commune "X", district "H" and province "T"
        ' give "X, H, T"; an empty commune gives "H, T"; an empty district gives "X, T".
        txtDia_chi.Text = cmbXa.Text & IIf(cmbXa.Text <> "", ", " & cmbID_huyen.Text, cmbID_huyen.Text) & IIf(cmbID_huyen.Text <> "", ", " & cmbID_tinh.Text, cmbID_tinh.Text)
    End Sub
    Private Sub SetDiaChiNS()
        If Not Loader Then Exit Sub
        ' Same joining rule as SetDiaChiTT, applied to the birthplace combos.
        txtDia_chi_ns.Text = cmbXa_ns.Text & IIf(cmbXa_ns.Text <> "", ", " & cmbID_huyen_ns.Text, cmbID_huyen_ns.Text) & IIf(cmbID_huyen_ns.Text <> "", ", " & cmbID_Noi_sinh.Text, cmbID_Noi_sinh.Text)
    End Sub

    ''' <summary>
    ''' Both fields copy txtDia_chi, so editing the birthplace address also resets the notice
    ''' address to the residence address.
    ''' </summary>
    Private Sub txtDia_chi_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDia_chi.TextChanged, txtDia_chi_ns.TextChanged
        txtDia_chi_bao_tin.Text = txtDia_chi.Text
    End Sub

    Private Sub cmbID_nganh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID_nganh.SelectedIndexChanged
        ' A non-empty major regenerates the file code, and a cleared major empties it. Nothing
        ' happens while Loader is False.
        If Loader Then
            If cmbID_nganh.Text <> "" Then
                Call sinh_ma()
            Else
                txtMa_ho_so.Text = ""
            End If

        End If
    End Sub

    Private Sub cmbID_huyen_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID_huyen.SelectedIndexChanged
        Try
            If Not Loader Then Exit Sub
            ' The guard tests the province text, not the district. Communes are loaded by the
            ' district id and sorted by name.
            If cmbID_tinh.Text.Trim <> "" Then
                Dim strsql As String = "SELECT ID_xa,Xa_phuong FROM STU_XaPhuong WHERE ID_huyen=" & cmbID_huyen.SelectedValue & " ORDER BY Xa_phuong"
                FillCombo(Me.cmbXa, strsql)
                SetDiaChiTT()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbXa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbXa.SelectedIndexChanged
        Try
            If Loader Then SetDiaChiTT()
        Catch ex As Exception

        End Try
    End Sub

#End Region


    Private Sub cbChon_tat_ca_Giay_to_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbChon_tat_ca_Giay_to.CheckedChanged
        Try
            ' Sets Chon1 on every row visible in the bound DataView. If DataSource is not a
            ' DataView, the cast fails and the catch leaves the rows unchanged.
            Dim data As DataView = grvGiayTo.DataSource
            If Not data Is Nothing Then
                For i As Integer = 0 To data.Count - 1 Step 1
                    data.Item(i).Item("Chon1") = cbChon_tat_ca_Giay_to.Checked
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cmbID_Noi_sinh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID_Noi_sinh.SelectedIndexChanged
        If Not Loader Then Exit Sub
        If cmbID_Noi_sinh.Text.Trim <> "" Then
            ' Mirrors the residence cascade for the place of birth, filling cmbID_huyen_ns from
            ' the province in cmbID_Noi_sinh.
            FillCombo(Me.cmbID_huyen_ns, "SELECT ID_huyen,Ten_huyen FROM STU_HUYEN WHERE ID_tinh='" & cmbID_Noi_sinh.SelectedValue & "'")
            SetDiaChiNS()
        End If
    End Sub
    Private Sub cmbID_huyen_ns_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID_huyen_ns.SelectedIndexChanged
        Try
            If Not Loader Then Exit Sub
            ' The check is on the birthplace province, and communes are filtered by the birthplace
            ' district id.
            If cmbID_Noi_sinh.Text.Trim <> "" Then
                Dim strsql As String = "SELECT ID_xa,Xa_phuong FROM STU_XaPhuong WHERE ID_huyen=" & cmbID_huyen_ns.SelectedValue & " ORDER BY Xa_phuong"
                FillCombo(Me.cmbXa_ns, strsql)
                SetDiaChiNS()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbXa_ns_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbXa_ns.SelectedIndexChanged
        Try
            ' Only rebuilds the birthplace address text; no further list is loaded below the
            ' commune.
            If Loader Then SetDiaChiNS()
        Catch ex As Exception

        End Try
    End Sub

End Class
