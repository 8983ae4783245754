Imports System.Reflection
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
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name.Contains("MessageBox") Then
                Messages.Add(String.Join(" ", f.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                f.DialogResult = DialogResult.OK
                f.Close()
            ElseIf OnTick IsNot Nothing Then
                OnTick(f)
            End If
        Next
    End Sub

    ' A control of a form by name, at any depth.
    Public Function Ctl(ByVal f As Control, ByVal name As String) As Control
        Return f.Controls.Find(name, True).First
    End Function
End Module
