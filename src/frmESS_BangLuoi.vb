Imports DevExpress.XtraEditors

''' <summary>
''' The layout the conduct-score and scholarship screens share: the class tree on the left (when
''' asked), a line of boxes at the top (term, school year, then the screen's own), the grid under it
''' and the buttons at the bottom right, the last one Thoát. Each screen builds itself with these
''' members in its InitializeComponent.
''' </summary>
Public Class frmESS_BangLuoi
    Inherits Form

    Friend WithEvents trvLop As TreeViewLop
    Friend WithEvents cmbHoc_ky, cmbNam_hoc As ComboBox
    Friend lblSo_sv As Label
    Friend WithEvents grdDanhSach As DataGridView
    Friend WithEvents cmdClose As SimpleButton
    ' Where the next box of the current line goes, and the left edge of the next button.
    Private mX, mY, mLe As Integer
    Private mNut As Integer = 1000

    ''' <param name="cay">With the class tree on the left.</param>
    ''' <param name="hocKy">With the term box before the school year.</param>
    Protected Sub BoCuc(ByVal tieuDe As String, ByVal cay As Boolean, ByVal hocKy As Boolean)
        AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1000, 600)
        Name = Me.GetType.Name
        Text = tieuDe
        mLe = 10
        If cay Then
            trvLop = New TreeViewLop With {.Name = "trvLop", .Location = New Point(0, 0), .Size = New Size(250, 600), .Font = New Font("Arial", 10.0!), .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left}
            Controls.Add(trvLop)
            mLe = 260
        End If
        Dong(10)
        If hocKy Then cmbHoc_ky = Them(Of ComboBox)("Học kỳ:", 55, "cmbHoc_ky", 60)
        cmbNam_hoc = Them(Of ComboBox)("Năm học:", 60, "cmbNam_hoc", 100)
        grdDanhSach = New DataGridView With {.Name = "grdDanhSach", .Location = New Point(mLe, 40), .Size = New Size(990 - mLe, 510), .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .AutoGenerateColumns = False, .BackgroundColor = Color.White,
                                             .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
        Controls.Add(grdDanhSach)
        cmdClose = Nut("cmdClose", "Thoát", 100)
    End Sub

    ''' <summary>Starts a line of boxes at the height y.</summary>
    Protected Sub Dong(ByVal y As Integer)
        mX = mLe
        mY = y
    End Sub

    ''' <summary>A caption and its box, next on the current line (a combo box is a drop-down list); a
    ''' line under the grid keeps to the bottom, as the grid grows with the window.</summary>
    Protected Function Them(Of T As {Control, New})(ByVal nhan As String, ByVal rongNhan As Integer, ByVal name As String, ByVal rong As Integer) As T
        Dim neo As AnchorStyles = If(mY > 40, AnchorStyles.Bottom, AnchorStyles.Top) Or AnchorStyles.Left
        Controls.Add(New Label With {.Text = nhan, .Location = New Point(mX, mY), .Size = New Size(rongNhan, 21), .TextAlign = ContentAlignment.MiddleLeft, .BackColor = Color.Transparent, .Anchor = neo})
        Dim c As New T
        c.Name = name
        c.Anchor = neo
        c.Location = New Point(mX + rongNhan + 3, mY)
        c.Size = New Size(rong, 21)
        If TypeOf c Is ComboBox Then CObj(c).DropDownStyle = ComboBoxStyle.DropDownList
        Controls.Add(c)
        mX += rongNhan + rong + 20
        Return c
    End Function

    ''' <summary>The number of students of the list, next on the line.</summary>
    Protected Sub SoSV()
        lblSo_sv = Them(Of Label)("Số SV:", 50, "lblSo_sv", 50)
        lblSo_sv.Text = "0"
        lblSo_sv.TextAlign = ContentAlignment.MiddleLeft
        lblSo_sv.BackColor = Color.Transparent
    End Sub

    ''' <summary>A column of the grid bound to the field, read-only unless sua.</summary>
    Protected Function Cot(ByVal field As String, ByVal header As String, ByVal rong As Integer, Optional ByVal format As String = "", Optional ByVal sua As Boolean = False) As DataGridViewColumn
        Dim c As New DataGridViewTextBoxColumn With {.Name = "col" & field, .DataPropertyName = field, .HeaderText = header, .Width = rong, .ReadOnly = Not sua, .CellTemplate = New OTrong}
        If format <> "" Then c.DefaultCellStyle.Format = format
        grdDanhSach.Columns.Add(c)
        Return c
    End Function

    ''' <summary>A text cell whose emptied text is its style's DataSourceNullValue (DBNull), as on .NET;
    ''' Mono's grid would parse it as a value of the column's type.</summary>
    Private Class OTrong
        Inherits DataGridViewTextBoxCell
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal valueTypeConverter As ComponentModel.TypeConverter) As Object
            If Equals(formattedValue, cellStyle.NullValue) Then Return cellStyle.DataSourceNullValue
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    ''' <summary>A tick column of the grid bound to the field.</summary>
    Protected Function CotChon(ByVal field As String, ByVal header As String, ByVal rong As Integer, ByVal sua As Boolean) As DataGridViewColumn
        Dim c As New DataGridViewCheckBoxColumn With {.Name = "col" & field, .DataPropertyName = field, .HeaderText = header, .Width = rong, .ReadOnly = Not sua}
        grdDanhSach.Columns.Add(c)
        Return c
    End Function

    ''' <summary>A button at the bottom, left of the ones made before it.</summary>
    Protected Function Nut(ByVal name As String, ByVal text As String, ByVal rong As Integer) As SimpleButton
        mNut -= rong + 10
        Dim b As New SimpleButton With {.Name = name, .Text = text, .Location = New Point(mNut, 560), .Size = New Size(rong, 28), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
        Controls.Add(b)
        Return b
    End Function

    ''' <summary>
    ''' Stores the conduct scores changed in the grid (0-100; an empty one removes the score) for the
    ''' term chosen; True when they were stored.
    ''' </summary>
    Protected Function LuuDiemRenLuyen(ByVal chuaChon As String) As Boolean
        Try
            Dim dt As DataTable = TryCast(grdDanhSach.DataSource, DataTable)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Thongbao(chuaChon, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If
            grdDanhSach.EndEdit()
            If grdDanhSach.DataSource IsNot Nothing Then BindingContext(grdDanhSach.DataSource).EndCurrentEdit()
            For Each r As DataRow In dt.Rows
                If Not IsDBNull(r("Diem")) AndAlso (CDbl(r("Diem")) < 0 OrElse CDbl(r("Diem")) > 100) Then
                    Thongbao("Điểm rèn luyện phải là số từ 0 đến 100", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                    Return False
                End If
            Next
            For Each r As DataRow In dt.Rows
                If r.RowState = DataRowState.Modified Then ESS.BLL.BLL.DiemRenLuyen_BLL.Save_DiemRenLuyen(CInt(r("ID_sv")), CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text, r("Diem"))
            Next
            Thongbao("Đã lưu điểm rèn luyện", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return True
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return False
        End Try
    End Function

    Private Sub frmESS_BangLuoi_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim brush As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Width, Height), gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(brush, 0, 0, Width, Height)
        brush.Dispose()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
