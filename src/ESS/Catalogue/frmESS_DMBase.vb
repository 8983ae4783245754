Imports DrariRex
Imports ESS.Machine

Namespace Global.ESS.Catalogue
    ''' <summary>
    ''' Catalogue screen over one table: the grid lists the rows, the boxes below edit one row.
    ''' Each catalogue screen is a subclass that names its table and fields in its constructor.
    ''' </summary>
    Partial Public Class frmESS_DMBase
        Protected Enum Kieu
            Text
            Number
            Check
            [Date]
            Lookup
        End Enum

        Protected Class Field
            Public Column As String
            Public Caption As String
            Public Kind As Kieu
            Public Required As Boolean
            Public LookupSql As String
            Public Lookup As DataTable
            Public Editor As Control
        End Class

        Private mTable As String
        Private mKeys As String()
        Private mOrderBy As String = ""
        Private mFixedColumn As String
        Private mFixedValue As Object
        Private ReadOnly mFields As New List(Of Field)
        ' Key values of the row being edited; Nothing while adding.
        Private mEditKey As Object()

        Public Sub New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' Names the table, its key columns (comma list; a key column that is not a field is numbered
        ''' by the database) and the order of the list.
        ''' </summary>
        Protected Sub SetTable(ByVal caption As String, ByVal table As String, ByVal keys As String, ByVal orderBy As String)
            Me.Name = Me.GetType().Name
            Me.Text = caption
            mTable = table
            mKeys = keys.Split(","c).Select(Function(k) k.Trim).ToArray
            mOrderBy = orderBy
        End Sub

        ''' <summary>Only the rows with this value in the column are listed, and new rows get it.</summary>
        Protected Sub SetFixed(ByVal column As String, ByVal value As Object)
            mFixedColumn = column
            mFixedValue = value
        End Sub

        ''' <summary>A column edited on the screen; a lookup takes "SELECT value, text FROM ...".</summary>
        Protected Sub AddField(ByVal column As String, ByVal caption As String, ByVal kind As Kieu, Optional ByVal required As Boolean = False, Optional ByVal lookupSql As String = "")
            mFields.Add(New Field With {.Column = column, .Caption = caption, .Kind = kind, .Required = required, .LookupSql = lookupSql})
        End Sub

#Region "Load Form"
        Private Sub frmESS_DMBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
            If mTable Is Nothing Then Exit Sub
            SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
            BuildEditors()
            LoadData()
            SetEditing(False)
        End Sub

        Private Sub frmESS_DMBase_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
            Dim rect As New Rectangle(0, 0, Width, Height)
            Dim br As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
            e.Graphics.FillRectangle(br, 0, 0, Width, Height)
            br.Dispose()
        End Sub

        ' One label and editor per field, two fields a line; one grid column per field.
        Private Sub BuildEditors()
            For i As Integer = 0 To mFields.Count - 1
                Dim f As Field = mFields(i)
                Dim x As Integer = 12 + (i Mod 2) * 440
                Dim y As Integer = 24 + (i \ 2) * 30
                grpThongTin.Controls.Add(New Label With {.Text = f.Caption & If(f.Required, " (*)", ""), .Location = New Point(x, y + 3), .Size = New Size(150, 20)})
                Select Case f.Kind
                    Case Kieu.Check
                        f.Editor = New CheckBox With {.Name = "chk" & f.Column}
                    Case Kieu.Date
                        f.Editor = New DateTimePicker With {.Name = "dtp" & f.Column, .Format = DateTimePickerFormat.Custom, .CustomFormat = "dd/MM/yyyy", .ShowCheckBox = True}
                    Case Kieu.Lookup
                        Dim cbo As New ComboBox With {.Name = "cbo" & f.Column, .DropDownStyle = ComboBoxStyle.DropDownList}
                        f.Lookup = UDB.SelectTable(f.LookupSql)
                        f.Editor = cbo
                    Case Else
                        f.Editor = New TextBox With {.Name = "txt" & f.Column}
                End Select
                f.Editor.Location = New Point(x + 155, y)
                f.Editor.Size = New Size(265, 24)
                grpThongTin.Controls.Add(f.Editor)
                If f.Kind = Kieu.Lookup Then FillCombo(CType(f.Editor, ComboBox), f.Lookup)

                Dim col As New DevExpress.XtraGrid.Columns.GridColumn
                col.FieldName = If(f.Kind = Kieu.Lookup, f.Column & "_Ten", f.Column)
                col.Caption = f.Caption
                col.Name = "col" & f.Column
                col.OptionsColumn.ReadOnly = True
                col.Visible = True
                col.VisibleIndex = i
                grvDanhSach.Columns.Add(col)
            Next
            grpThongTin.Height = 24 + ((mFields.Count + 1) \ 2) * 30 + 4
            For Each b As Control In New Control() {cmdAdd, cmdEdit, cmdDelete, btnLuu, btnHuy, cmdClose}
                b.Top = grpThongTin.Bottom + 8
            Next
            pnlBottom.Height = cmdClose.Bottom + 8
        End Sub

        ''' <summary>Lists the rows of the table; a lookup column also shows its text.</summary>
        Protected Sub LoadData()
            Dim cols As IEnumerable(Of String) = mKeys.Union(mFields.Select(Function(f) f.Column))
            Dim sql As String = "SELECT " & String.Join(", ", cols) & " FROM " & mTable
            Dim args As New List(Of Object)
            If mFixedColumn IsNot Nothing Then
                sql &= " WHERE " & mFixedColumn & " = @p0"
                args.Add(mFixedValue)
            End If
            If mOrderBy <> "" Then sql &= " ORDER BY " & mOrderBy
            Dim dt As DataTable = UDB.SelectTableP(sql, args.ToArray)
            For Each f As Field In mFields.Where(Function(x) x.Kind = Kieu.Lookup)
                dt.Columns.Add(f.Column & "_Ten", GetType(String))
                For Each r As DataRow In dt.Rows
                    r(f.Column & "_Ten") = LookupText(f, r(f.Column))
                Next
            Next
            grcDanhSach.DataSource = dt.DefaultView
        End Sub

        Private Function LookupText(ByVal f As Field, ByVal value As Object) As String
            For Each r As DataRow In f.Lookup.Rows
                If r(0).ToString = value.ToString Then Return r(1).ToString
            Next
            Return ""
        End Function
#End Region

#Region "Buttons clicks"
        Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
            mEditKey = Nothing
            For Each f As Field In mFields
                ShowValue(f, DBNull.Value)
            Next
            SetEditing(True)
        End Sub

        Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
            Dim row As DataRow = grvDanhSach.GetFocusedDataRow()
            If row Is Nothing Then
                Thongbao("Bạn phải chọn dòng cần sửa !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            mEditKey = mKeys.Select(Function(k) row(k)).ToArray
            For Each f As Field In mFields
                ShowValue(f, row(f.Column))
            Next
            SetEditing(True)
        End Sub

        Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
            Dim row As DataRow = grvDanhSach.GetFocusedDataRow()
            If row Is Nothing Then
                Thongbao("Bạn phải chọn dòng cần xóa !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If Thongbao("Bạn có chắc chắn muốn xóa dòng này ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Lưu ý", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
            Try
                UDB.ExecuteP("DELETE FROM " & mTable & " WHERE " & KeyWhere(0), mKeys.Select(Function(k) row(k)).ToArray)
                LoadData()
            Catch ex As Exception
                Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            End Try
        End Sub

        Private Sub btnLuu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLuu.Click
            ErrorProvider1.Clear()
            Dim values As New List(Of Object)
            For Each f As Field In mFields
                Dim v As Object
                Try
                    v = GetValue(f)
                Catch ex As Exception
                    SetErrPro(f.Editor, ErrorProvider1, f.Caption & " không hợp lệ!", ErrorIconAlignment.MiddleRight)
                    Exit Sub
                End Try
                If f.Required AndAlso (IsDBNull(v) OrElse v.ToString = "") Then
                    SetErrPro(f.Editor, ErrorProvider1, f.Caption & " không được bỏ trống!", ErrorIconAlignment.MiddleRight)
                    Exit Sub
                End If
                values.Add(v)
            Next
            Dim cols As List(Of String) = mFields.Select(Function(f) f.Column).ToList
            Try
                If mEditKey Is Nothing Then
                    If mFixedColumn IsNot Nothing Then
                        cols.Add(mFixedColumn)
                        values.Add(mFixedValue)
                    End If
                    UDB.ExecuteP("INSERT INTO " & mTable & " (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", cols.Select(Function(c, i) "@p" & i)) & ")", values.ToArray)
                Else
                    Dim sets As String = String.Join(", ", cols.Select(Function(c, i) c & " = @p" & i))
                    values.AddRange(mEditKey)
                    UDB.ExecuteP("UPDATE " & mTable & " SET " & sets & " WHERE " & KeyWhere(cols.Count), values.ToArray)
                End If
            Catch ex As Exception
                Thongbao("Không lưu được: " & ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End Try
            SetEditing(False)
            LoadData()
        End Sub

        Private Sub btnHuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHuy.Click
            ErrorProvider1.Clear()
            SetEditing(False)
        End Sub

        Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
            If Me.TopLevel OrElse Me.IsMdiChild OrElse Me.ParentForm Is Nothing Then Me.Close() Else Me.ParentForm.Close()
        End Sub
#End Region

#Region "Utilities"
        ' "k1 = @pN AND k2 = @pN+1 ..." for the key columns.
        Private Function KeyWhere(ByVal first As Integer) As String
            Return String.Join(" AND ", mKeys.Select(Function(k, i) k & " = @p" & (first + i)))
        End Function

        ' The boxes are open only while a row is being added or edited.
        Private Sub SetEditing(ByVal editing As Boolean)
            grpThongTin.Enabled = editing
            grcDanhSach.Enabled = Not editing
            cmdAdd.Visible = Not editing
            cmdEdit.Visible = Not editing
            cmdDelete.Visible = Not editing
            btnLuu.Visible = editing
            btnHuy.Visible = editing
        End Sub

        Private Sub ShowValue(ByVal f As Field, ByVal v As Object)
            Select Case f.Kind
                Case Kieu.Check
                    CType(f.Editor, CheckBox).Checked = Not IsDBNull(v) AndAlso CBool(v)
                Case Kieu.Date
                    Dim d As DateTimePicker = CType(f.Editor, DateTimePicker)
                    d.Value = If(IsDBNull(v), Today, CDate(v))
                    d.Checked = Not IsDBNull(v)
                Case Kieu.Lookup
                    Dim cbo As ComboBox = CType(f.Editor, ComboBox)
                    If IsDBNull(v) Then
                        ' Cleared from another row, a bound list first falls back to its first row.
                        cbo.SelectedIndex = -1
                        cbo.SelectedIndex = -1
                    Else
                        cbo.SelectedValue = v
                    End If
                Case Else
                    f.Editor.Text = v.ToString
            End Select
        End Sub

        Private Function GetValue(ByVal f As Field) As Object
            Select Case f.Kind
                Case Kieu.Check
                    Return CType(f.Editor, CheckBox).Checked
                Case Kieu.Date
                    Dim d As DateTimePicker = CType(f.Editor, DateTimePicker)
                    If Not d.Checked Then Return DBNull.Value
                    Return d.Value.Date
                Case Kieu.Lookup
                    Dim v As Object = CType(f.Editor, ComboBox).SelectedValue
                    If v Is Nothing Then Return DBNull.Value
                    Return v
                Case Kieu.Number
                    If f.Editor.Text.Trim = "" Then Return DBNull.Value
                    Return CDec(f.Editor.Text.Trim)
                Case Else
                    Return f.Editor.Text.Trim
            End Select
        End Function
#End Region
    End Class
End Namespace
