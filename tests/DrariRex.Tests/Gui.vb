Imports System.Reflection
Imports DrariRex
Imports DevExpress.XtraReports.UI
Imports ESS.Machine
Imports System.Threading

' The program's forms share one display: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's body on a UI thread of its own, answering the message boxes that the program
''' shows (Thongbao) and recording their texts.
''' </summary>
Public Module Gui
    Public Messages As New List(Of String)
    ' Called for every open form on each tick, so a test can answer a dialog (e.g. the login).
    Public OnTick As Action(Of Form)
    ' The answer given to every message box: Yes confirms the program's questions.
    Public Answer As DialogResult = DialogResult.Yes
    ' When each modal window was first seen: one that no test answers is closed after a while.
    Private ReadOnly Seen As New Dictionary(Of Form, Date)

    Public Sub Run(ByVal body As Action)
        Dim err As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                                AddHandler timer.Tick, AddressOf Tick
                                timer.Start()
                                Try
                                    body()
                                Catch ex As Exception
                                    err = ex
                                Finally
                                    timer.Stop()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        Messages.Clear()
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the screen did not finish")
        OnTick = Nothing
        Answer = DialogResult.Yes
        Seen.Clear()
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name.Contains("MessageBox") Then
                Messages.Add(String.Join(" ", f.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                f.DialogResult = Answer
                f.Close()
            Else
                If OnTick IsNot Nothing Then OnTick(f)
                If f.Modal AndAlso Not f.IsDisposed AndAlso f.Visible Then
                    If Not Seen.ContainsKey(f) Then Seen(f) = Now
                    If Now - Seen(f) > TimeSpan.FromSeconds(5) Then
                        Messages.Add("closed: " & f.Text)
                        f.DialogResult = DialogResult.Cancel
                        f.Close()
                    End If
                End If
            End If
        Next
    End Sub

    ' A control of a form by name, at any depth.
    Public Function Ctl(ByVal f As Control, ByVal name As String) As Control
        Return f.Controls.Find(name, True).First
    End Function

    ' Fills and sends the login window; returns it (Tag = 1 when the account was accepted).
    Public Function TryLogin(ByVal user As String, ByVal password As String) As frmESS_Login
        Dim frm As New frmESS_Login
        frm.Show()
        Ctl(frm, "txtUserName").Text = user
        Ctl(frm, "txtPassword").Text = password
        frm.cmdLogin.PerformClick()
        Return frm
    End Function

    ' Logs in with the seeded account and, when given, works with the rights of that function.
    Public Sub Login(Optional ByVal functionID As String = Nothing)
        TryLogin("admin", "admin")
        If functionID IsNot Nothing Then gFunctionID = functionID
    End Sub

    ' Clicks a button, or a tool-strip button, of the form.
    Public Sub Click(ByVal f As Control, ByVal name As String)
        Dim found() As Control = f.Controls.Find(name, True)
        If found.Length > 0 Then
            CType(found(0), Button).PerformClick()
        Else
            For Each ts As ToolStrip In ToolStrips(f)
                If ts.Items.ContainsKey(name) Then ts.Items(name).PerformClick()
            Next
        End If
        Application.DoEvents()
    End Sub

    Private Iterator Function ToolStrips(ByVal c As Control) As IEnumerable(Of ToolStrip)
        For Each child As Control In c.Controls
            If TypeOf child Is ToolStrip Then Yield CType(child, ToolStrip)
            For Each t As ToolStrip In ToolStrips(child)
                Yield t
            Next
        Next
    End Function

    Public Function Combo(ByVal f As Control, ByVal name As String) As ComboBox
        Return CType(Ctl(f, name), ComboBox)
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray p() As Object) As Object
        Return UDB.ExecuteScalarP(sql, p)
    End Function

    ' From now on the report previews are closed and their reports kept in the list returned.
    Public Function CatchReports() As List(Of XtraReport)
        Dim list As New List(Of XtraReport)
        OnTick = Sub(f)
                     If TypeOf f Is DevExpress.XtraPrinting.Preview.PrintPreviewFormEx Then
                         list.Add(CType(f, DevExpress.XtraPrinting.Preview.PrintPreviewFormEx).Report)
                         f.Close()
                     End If
                 End Sub
        Return list
    End Function
End Module
