' Stand-in for DevExpress reporting: the members of other parts of the library that the
' report stand-in needs. Partial, so they merge with the part that owns them.

Namespace DevExpress.Utils

    ''' <summary>A location in report units (LocationFloat of report controls).</summary>
    Partial Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

End Namespace
