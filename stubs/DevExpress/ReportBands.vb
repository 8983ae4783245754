' Stand-in for DevExpress reporting: the bands of a report, group fields and formatting rules.

Namespace DevExpress.XtraReports.UI

    Public Enum BandKind
        TopMargin
        ReportHeader
        PageHeader
        GroupHeader
        Detail
        GroupFooter
        ReportFooter
        PageFooter
        BottomMargin
    End Enum

    ''' <summary>A horizontal strip of a report; HeightF is its height in report units.</summary>
    Public MustInherit Class Band
        Inherits XRControl

        Public MustOverride ReadOnly Property Kind As BandKind
    End Class

    Public Class TopMarginBand
        Inherits Band
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.TopMargin
            End Get
        End Property
    End Class

    Public Class BottomMarginBand
        Inherits Band
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.BottomMargin
            End Get
        End Property
    End Class

    Public Class ReportHeaderBand
        Inherits Band
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.ReportHeader
            End Get
        End Property
    End Class

    Public Class ReportFooterBand
        Inherits Band
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.ReportFooter
            End Get
        End Property
    End Class

    Public Class PageHeaderBand
        Inherits Band
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.PageHeader
            End Get
        End Property
    End Class

    Public Class PageFooterBand
        Inherits Band
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.PageFooter
            End Get
        End Property
    End Class

    Public Class DetailBand
        Inherits Band
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.Detail
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Starts a group: rows in a row with equal values of its GroupFields form one group. The
    ''' header with the highest Level is the outermost group.
    ''' </summary>
    Public Class GroupHeaderBand
        Inherits Band
        Public Property Level As Integer
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.GroupHeader
            End Get
        End Property
    End Class

    ''' <summary>Ends the group of the header with the same Level.</summary>
    Public Class GroupFooterBand
        Inherits Band
        Public Property Level As Integer
        Public Overrides ReadOnly Property Kind As BandKind
            Get
                Return BandKind.GroupFooter
            End Get
        End Property
    End Class

    Public Class GroupField
        Public Property FieldName As String

        Public Sub New(ByVal fieldName As String)
            Me.FieldName = fieldName
        End Sub
    End Class

    ''' <summary>The bands of a report; Bands(BandKind) gives the band of that kind.</summary>
    Public Class BandCollection
        Inherits XRControlCollection

        Public Sub New(ByVal owner As XRControl)
            MyBase.New(owner)
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal kind As BandKind) As Band
            Get
                For Each b As Band In Me
                    If b.Kind = kind Then Return b
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>A named formatting rule of the report's rule sheet (the reports attach none to controls).</summary>
    Public Class FormattingRule
        Public Property Name As String = ""
    End Class

    Public Class FormattingRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of FormattingRule)

        Public Sub AddRange(ByVal rules As FormattingRule())
            For Each r As FormattingRule In rules
                Add(r)
            Next
        End Sub
    End Class

End Namespace
