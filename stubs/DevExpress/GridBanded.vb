' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraGrid.Views.BandedGrid.
' A banded view groups its columns under bands; a hidden band hides its columns.

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    ''' <summary>A grid view whose columns are shown band by band, in the bands' order.</summary>
    Partial Public Class AdvBandedGridView
        Inherits GridView

        Public Sub New()
            Bands = New GridBandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As GridBandCollection

        Friend Overrides Function DisplayedColumns() As List(Of GridColumn)
            Dim shown As New List(Of GridColumn)
            For Each band In Bands
                If Not band.Visible Then Continue For
                For Each c In band.Columns
                    If c.Visible AndAlso Columns.Contains(c) Then shown.Add(c)
                Next
            Next
            Return shown
        End Function
    End Class

    Partial Public Class BandedGridColumn
        Inherits GridColumn
    End Class

    ''' <summary>A band: a header over a run of columns.</summary>
    Partial Public Class GridBand
        Inherits Component

        Friend View As GridView
        Private _visible As Boolean = True

        Public Sub New()
            Columns = New GridBandColumnCollection(Me)
        End Sub

        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Width As Integer
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Columns As GridBandColumnCollection

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub
    End Class

    Partial Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)

        Private ReadOnly _view As GridView

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridBand)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.LayoutChanged()
        End Sub
    End Class

    Partial Public Class GridBandColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of BandedGridColumn)

        Private ReadOnly _band As GridBand

        Friend Sub New(band As GridBand)
            _band = band
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            MyBase.InsertItem(index, item)
            _band.Changed()
        End Sub
    End Class

End Namespace
