' Stand-in for DevExpress reporting: the report itself. A report holds its bands and its data
' source; CreateDocument runs it into pages (ReportRun.vb), ShowPreview/ShowPreviewDialog show
' the pages in the preview window and Print writes them as PNG files into PrintFolder.

Imports System.Drawing.Printing

Namespace DevExpress.XtraReports.UI

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    Public Class XtraReport
        Inherits XRControl

        Private Shared _printCount As Integer

        ''' <summary>
        ''' The folder Print() writes its page images into (this machine has no printer). The
        ''' program sets it at start-up from its PrintFolder setting.
        ''' </summary>
        Public Shared Property PrintFolder As String = ""

        Private _bands As BandCollection

        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Margins As Margins = New Margins(100, 100, 100, 100)
        ''' <summary>Page size in report units; 0 takes the size of PaperKind (turned by Landscape).</summary>
        Public Property PageWidth As Integer
        Public Property PageHeight As Integer
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property Landscape As Boolean
        Public Property ReportUnit As ReportUnit = ReportUnit.HundredthsOfAnInch
        Public Property ScriptLanguage As DevExpress.XtraReports.ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property Version As String = ""
        Public ReadOnly Property FormattingRuleSheet As New FormattingRuleCollection

        ''' <summary>The pages made by the last CreateDocument (Nothing before the first).</summary>
        Public ReadOnly Property Pages As List(Of ReportPage)
            Get
                Return _pages
            End Get
        End Property
        Private _pages As List(Of ReportPage)

        Friend CurrentRun As ReportRun

        Public ReadOnly Property Bands As BandCollection
            Get
                If _bands Is Nothing Then _bands = New BandCollection(Me)
                Return _bands
            End Get
        End Property

        ''' <summary>The value of a column in the row being printed (Nothing outside a run).</summary>
        Public Function GetCurrentColumnValue(ByVal columnName As String) As Object
            If CurrentRun Is Nothing Then Return Nothing
            Return ReportRun.GetValue(CurrentRun.CurrentRow, columnName)
        End Function

        ''' <summary>Runs the report over its data and lays the bands out onto Pages.</summary>
        Public Sub CreateDocument()
            _pages = New ReportRun(Me, False).Run()
        End Sub

        Public Sub ShowPreview()
            CreateDocument()
            Dim form As New DevExpress.XtraPrinting.Preview.PrintPreviewFormEx()
            form.Report = Me
            form.Show()
        End Sub

        Public Sub ShowPreviewDialog()
            CreateDocument()
            Using form As New DevExpress.XtraPrinting.Preview.PrintPreviewFormEx()
                form.Report = Me
                form.ShowDialog()
            End Using
        End Sub

        ''' <summary>Writes each page as a PNG file into PrintFolder; returns the file names.</summary>
        Public Function Print() As List(Of String)
            If Pages Is Nothing Then CreateDocument()
            Dim folder As String = If(PrintFolder, "")
            If folder <> "" Then IO.Directory.CreateDirectory(folder)
            _printCount += 1
            Dim baseName As String = If(String.IsNullOrEmpty(Name), Me.GetType().Name, Name) & "_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & "_" & _printCount.ToString()
            Dim files As New List(Of String)
            For i As Integer = 0 To Pages.Count - 1
                Dim file As String = IO.Path.Combine(folder, baseName & "_p" & (i + 1).ToString() & ".png")
                Using bmp As Bitmap = Pages(i).ToBitmap(1)
                    bmp.Save(file, System.Drawing.Imaging.ImageFormat.Png)
                End Using
                files.Add(file)
            Next
            Return files
        End Function

        ''' <summary>Report units to hundredths of an inch.</summary>
        Friend ReadOnly Property UnitScale As Single
            Get
                If ReportUnit = ReportUnit.TenthsOfAMillimeter Then Return 100.0! / 254.0!
                Return 1
            End Get
        End Property

        ''' <summary>Page size in hundredths of an inch.</summary>
        Friend Function PageSizeHundredths() As SizeF
            If PageWidth > 0 AndAlso PageHeight > 0 Then Return New SizeF(PageWidth * UnitScale, PageHeight * UnitScale)
            Dim size As SizeF
            Select Case PaperKind
                Case PaperKind.A4 : size = New SizeF(827, 1169)
                Case PaperKind.A5 : size = New SizeF(583, 827)
                Case Else : size = New SizeF(850, 1100)
            End Select
            If Landscape Then size = New SizeF(size.Height, size.Width)
            Return size
        End Function
    End Class

End Namespace
