''' <summary>
''' What the designers of the student lists and the affairs screens set up alike, one line each: the
''' grids and their columns (a column bound to a field is named col + field), captions, buttons and
''' drop-down lists.
''' </summary>
Module mdlCotLuoi
    ''' <summary>A grid of whole rows filling its place as the form grows, with only the columns set up.</summary>
    Friend Sub LuoiSV(ByVal g As DataGridView, ByVal name As String, ByVal location As Point, ByVal size As Size)
        g.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        g.Location = location
        g.Name = name
        g.Size = size
        g.AllowUserToAddRows = False
        g.AllowUserToDeleteRows = False
        g.AutoGenerateColumns = False
        g.BackgroundColor = Color.White
        g.RowHeadersVisible = False
        g.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

    ''' <summary>A read-only text column of a grid bound to the field.</summary>
    Friend Sub CotSV(ByVal c As DataGridViewColumn, ByVal field As String, ByVal header As String, ByVal rong As Integer, Optional ByVal format As String = "")
        c.DataPropertyName = field
        c.HeaderText = header
        c.Name = "col" & field
        c.Width = rong
        c.ReadOnly = True
        If format <> "" Then c.DefaultCellStyle.Format = format
    End Sub

    ''' <summary>A visible column of a DevExpress grid view bound to the field.</summary>
    Friend Sub CotLuoi(ByVal c As DevExpress.XtraGrid.Columns.GridColumn, ByVal field As String, ByVal caption As String, ByVal visibleIndex As Integer, ByVal rong As Integer)
        c.Caption = caption
        c.FieldName = field
        c.Name = "col" & field
        c.Visible = True
        c.VisibleIndex = visibleIndex
        c.Width = rong
    End Sub

    ''' <summary>A caption on the form's background.</summary>
    Friend Sub NhanTrong(ByVal l As Label, ByVal name As String, ByVal location As Point, ByVal size As Size, ByVal text As String)
        l.Name = name
        l.BackColor = Color.Transparent
        l.Location = location
        l.Size = size
        l.Text = text
    End Sub

    ''' <summary>A control (a button) with its text.</summary>
    Friend Sub DatNut(ByVal c As Control, ByVal name As String, ByVal location As Point, ByVal size As Size, ByVal text As String)
        c.Name = name
        c.Location = location
        c.Size = size
        c.Text = text
    End Sub

    ''' <summary>A drop-down list.</summary>
    Friend Sub HopChon(ByVal c As ComboBox, ByVal name As String, ByVal location As Point, ByVal size As Size)
        c.Name = name
        c.DropDownStyle = ComboBoxStyle.DropDownList
        c.Location = location
        c.Size = size
    End Sub

    ''' <summary>A button of a bar, kept at its right.</summary>
    Friend Sub NutPhai(ByVal b As Button, ByVal name As String, ByVal location As Point, ByVal size As Size, ByVal tabIndex As Integer, ByVal text As String)
        b.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        b.Location = location
        b.Name = name
        b.Size = size
        b.TabIndex = tabIndex
        b.Text = text
        b.UseVisualStyleBackColor = True
    End Sub

    ''' <summary>A caption (or a tick box) on the form's background, kept at the top left.</summary>
    Friend Sub NhanTren(ByVal c As Control, ByVal name As String, ByVal location As Point, ByVal size As Size, ByVal text As String)
        c.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        c.BackColor = Color.Transparent
        c.Location = location
        c.Name = name
        c.Size = size
        c.Text = text
    End Sub

    ''' <summary>A control down the left side (the class tree).</summary>
    Friend Sub CayTrai(ByVal c As Control, ByVal name As String, ByVal location As Point, ByVal size As Size)
        c.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
        c.Location = location
        c.Name = name
        c.Size = size
    End Sub

    ''' <summary>A caption as wide as its text.</summary>
    Friend Sub NhanTu(ByVal l As Label, ByVal name As String, ByVal location As Point, ByVal text As String)
        l.AutoSize = True
        l.Location = location
        l.Text = text
        l.Name = name
    End Sub

    ''' <summary>A combo box to fill.</summary>
    Friend Sub HopNhap(ByVal c As ComboBox, ByVal name As String, ByVal location As Point, ByVal size As Size, ByVal tabIndex As Integer)
        c.FormattingEnabled = True
        c.Location = location
        c.Size = size
        c.TabIndex = tabIndex
        c.Name = name
    End Sub

    ''' <summary>The students of the classes picked in the tree into the grid, their number into the label.</summary>
    Friend Sub DanhSach_TheoCay(ByVal trv As TreeViewLop, ByVal grd As DataGridView, ByVal lblSo_sv As Label)
        Try
            If trv.ID_lop_list Is Nothing OrElse trv.ID_lop_list = "" Then Exit Sub
            Dim dv As DataView = New ESS.BLL.BLL.DanhSachSinhVien_BLL(trv.ID_lop_list, False).Danh_sach_sinh_vien().DefaultView
            grd.DataSource = dv
            lblSo_sv.Text = dv.Count
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>The student chosen in the search window: its ID into id_sv, code, name and class into the label.</summary>
    Friend Sub ChonSinhVien(ByRef id_sv As Integer, ByVal lblSinh_vien As Label)
        Dim frm As New frmESS_SearchSinhVien
        frm.ShowDialog()
        If frm.Tag = 1 Then
            id_sv = frm.objHoatDongXH.ID_sv
            lblSinh_vien.Text = frm.objHoatDongXH.Ma_sv & " - " & frm.objHoatDongXH.Ho_ten & " - " & frm.objHoatDongXH.Ten_lop
        End If
    End Sub

    ''' <summary>A DevExpress grid filling the form between its bars, with its one view, the caption shown and the columns.</summary>
    Friend Sub LuoiDX(ByVal grc As DevExpress.XtraGrid.GridControl, ByVal grv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal caption As String, ByVal ParamArray cols() As DevExpress.XtraGrid.Columns.GridColumn)
        grc.Dock = DockStyle.Fill
        grc.MainView = grv
        grc.Name = "grcDS"
        grc.TabIndex = 1
        grc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {grv})
        grv.Columns.AddRange(cols)
        grv.GridControl = grc
        grv.Name = "grvDS"
        grv.OptionsView.ShowGroupPanel = False
        grv.OptionsView.ShowViewCaption = True
        grv.ViewCaption = caption
    End Sub
End Module
