' Stand-in for DevExpress (not served), built on WinForms: DevExpress.LookAndFeel and
' DevExpress.Skins. Skins are names only; the active one is tracked and nothing is repainted.

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Office2003
        Skin
    End Enum

    ''' <summary>Look-and-feel settings of a control, or the application's shared ones
    ''' (Default).</summary>
    Partial Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel

        Public Property SkinName As String = "DevExpress Style"
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean

        Public ReadOnly Property ActiveSkinName As String
            Get
                Return SkinName
            End Get
        End Property

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            Style = LookAndFeelStyle.Skin
        End Sub
    End Class

    ''' <summary>Component that exposes the application's shared look and feel.</summary>
    Partial Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Skins

    Partial Public Class SkinContainer
        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub

        Public ReadOnly Property SkinName As String
    End Class

    ''' <summary>The registered skins: the names the program uses.</summary>
    Partial Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager

        Public ReadOnly Property Skins As New List(Of SkinContainer) From {
            New SkinContainer("DevExpress Style"),
            New SkinContainer("Blue"),
            New SkinContainer("Office 2010 Blue"),
            New SkinContainer("Lilian")}
    End Class

End Namespace
