' Stand-in for DevExpress (not served), built on WinForms: DevExpress.Data.
' The event data and enum that the grid's callers name.

Namespace DevExpress.Data

    ''' <summary>Passed to GridView.SelectionChanged handlers.</summary>
    Partial Public Class SelectionChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Type of a column whose values are not in the data source.</summary>
    Public Enum UnboundColumnType
        Bound
        [Boolean]
    End Enum

End Namespace
