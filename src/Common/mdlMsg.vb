Public Module mdlMsg
    ''' <summary>
    ''' Shows a message box and returns the user's answer.
    ''' </summary>
    Public Function Thongbao(ByVal msg As String, Optional ByVal style As MsgBoxStyle = MsgBoxStyle.Information, Optional ByVal title As String = "Thông báo", Optional ByVal align As ContentAlignment = ContentAlignment.MiddleCenter) As MsgBoxResult
        Return MsgBox(msg, style, title)
    End Function
End Module
