' Placeholders for the screens that the shells' dispatch names but that are not joined yet.
' Each stands until its issue brings the real screen in (see README).
Public Class PendingForm
    Inherits Form
    Public Sub New()
        Throw New NotImplementedException("not joined yet")
    End Sub
End Class






















Namespace Global.ESS.Catalogue
End Namespace
