Public Module mdlMsg
    ''' <summary>
    ''' Shows a message box (an exception shows its message) and returns the user's answer.
    ''' </summary>
    Public Function Thongbao(ByVal msg As Object, Optional ByVal style As MsgBoxStyle = MsgBoxStyle.Information, Optional ByVal title As String = "Thông báo", Optional ByVal align As ContentAlignment = ContentAlignment.MiddleCenter) As MsgBoxResult
        If TypeOf msg Is Exception Then msg = CType(msg, Exception).Message
        Return MsgBox(msg, style, title)
    End Function
End Module
