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
    Public MessageBoxAnswer As DialogResult = DialogResult.Yes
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
        Failure = Nothing
        Dim release As ManualResetEvent = HoldFinalizers()
        t.Start()
        Dim ended As Boolean = t.Join(TimeSpan.FromMinutes(2))
        release.Set()
        GC.WaitForPendingFinalizers()
        If Not ended Then Throw New TimeoutException("the screen did not finish")
        OnTick = Nothing
        MessageBoxAnswer = DialogResult.Yes
        Seen.Clear()
        Dialogs.Clear()
        Failure = Nothing
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ' Mono runs finalizers on a thread of their own. libgdiplus deleting a Font there while a screen
    ' draws text corrupts the native heap ("double free or corruption"); the finalizer thread then
    ' dies in Mono's crash handler and the host waits for it for ever (the test AppDomain's unload
    ' waits for finalizers). So finalizers run between tests: a test holds them while its screens run.
    Private Class FinalizerHold
        Public Holding, Release As ManualResetEvent
        Protected Overrides Sub Finalize()
            Holding.Set()
            Release.WaitOne()
        End Sub
    End Class

    Private Function HoldFinalizers() As ManualResetEvent
        Dim holding As New ManualResetEvent(False), release As New ManualResetEvent(False)
        Do
            Dim hold As New FinalizerHold With {.Holding = holding, .Release = release}
            GC.Collect(0)
        Loop Until holding.WaitOne(50)
        Return release
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name.Contains("MessageBox") Then
                Messages.Add(String.Join(" ", f.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                f.DialogResult = MessageBoxAnswer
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

    ' Clicks a button, or a tool-strip button, of the form; then fails with the error of a dialog
    ' or screen that failed meanwhile (see Watch).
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
        ThrowFailure()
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

    ' A Friend member of a screen (its grid views are not controls).
    Public Function Member(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType.GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(o)
    End Function

    ' Selects the class in the class tree (trvLop) within f, as a click on its node does.
    Public Sub ChonLop(ByVal f As Control, ByVal ID_lop As Integer)
        Dim tv As TreeView = f.Controls.Find("trvLop", True).OfType(Of TreeView).First
        Dim all As New List(Of TreeNode)
        Dim walk As Action(Of TreeNodeCollection) = Sub(ns)
                                                        For Each n As TreeNode In ns
                                                            all.Add(n)
                                                            walk(n.Nodes)
                                                        Next
                                                    End Sub
        walk(tv.Nodes)
        tv.SelectedNode = all.First(Function(n) n.Tag IsNot Nothing AndAlso n.Tag.ToString.Split("#"c).Length = 5 AndAlso n.Tag.ToString.Split("#"c)(3) = ID_lop.ToString)
        Application.DoEvents()
    End Sub

    ' The same, in the class-tree control of the given name (for a screen with more than one tree).
    Public Sub ChonLop(ByVal f As Control, ByVal tree As String, ByVal ID_lop As Integer)
        ChonLop(Ctl(f, tree), ID_lop)
    End Sub

    ' Answers each dialog of type T once, with the given steps, while the screen waits on it.
    Private ReadOnly Dialogs As New Dictionary(Of Type, Action(Of Form))
    ' The reports of the previews shown since Watch, in order.
    Public Reports As New List(Of XtraReport)
    ' An exception of a dialog's steps or of a screen's event handler; Click and WaitFor rethrow it.
    Private Failure As Exception

    Public Sub Answer(Of T As Form)(ByVal steps As Action(Of T))
        Dialogs(GetType(T)) = Sub(f) steps(CType(f, T))
    End Sub

    ' From now on previews are caught in Reports, each dialog of a type given to Answer is answered
    ' once, message boxes get the answer given, and an error of a screen or dialog fails the test.
    Public Sub Watch(Optional ByVal answer As DialogResult = DialogResult.Yes)
        Dialogs.Clear()
        Failure = Nothing
        MessageBoxAnswer = answer
        RemoveHandler Application.ThreadException, AddressOf OnThreadException
        AddHandler Application.ThreadException, AddressOf OnThreadException
        Reports = CatchReports()
        Dim previews As Action(Of Form) = OnTick
        OnTick = Sub(f)
                     previews(f)
                     If Not f.Visible OrElse Not Dialogs.ContainsKey(f.GetType) Then Return
                     Dim act As Action(Of Form) = Dialogs(f.GetType)
                     Dialogs.Remove(f.GetType)
                     ' Run after this tick, so the timer keeps answering the dialog's own message boxes.
                     f.BeginInvoke(Sub()
                                       Try
                                           act(f)
                                       Catch ex As Exception
                                           Failure = ex
                                           f.Close()
                                       End Try
                                   End Sub)
                 End Sub
    End Sub

    ' An exception that escapes a screen's event handler fails the test.
    Private Sub OnThreadException(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        Failure = e.Exception
    End Sub

    Private Sub ThrowFailure()
        If Failure Is Nothing Then Return
        Dim ex As Exception = Failure
        Failure = Nothing
        Throw New Exception("screen: " & ex.ToString, ex)
    End Sub

    ' Lets the screen run until the condition holds (a preview shown by Show, a closed dialog).
    Public Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim t As Date = Now.AddSeconds(10)
        While Not cond() AndAlso Now < t AndAlso Failure Is Nothing
            Application.DoEvents()
            ' A preview opened with Show (not modal) is taken here too.
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                If TypeOf f Is DevExpress.XtraPrinting.Preview.PrintPreviewFormEx AndAlso f.Visible AndAlso Not Reports.Contains(CType(f, DevExpress.XtraPrinting.Preview.PrintPreviewFormEx).Report) Then
                    Reports.Add(CType(f, DevExpress.XtraPrinting.Preview.PrintPreviewFormEx).Report)
                    f.Close()
                End If
            Next
            Thread.Sleep(20)
        End While
        ThrowFailure()
    End Sub

    ' The text of all the report's pages.
    Public Function ReportText(ByVal rpt As XtraReport) As String
        If rpt.Pages Is Nothing Then rpt.CreateDocument()
        Return String.Join(" ", rpt.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text))
    End Function
End Module
