' Plain stand-in for the commercial reporting library, which cannot be had here: a report that
' lays its bands out into pages of text and prints them to standard output.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Pages As New List(Of Page)
        Public Property Margins As New Margins()
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property PaperKind As PaperKind
        Public Property Version As String
        Public Property Font As Font
        Public Property DataSource As Object
        Public Property DataMember As String

        Private page As Page
        Private spaceLeft As Integer
        Private pageHasBody As Boolean

        ''' <summary>
        ''' Lays the bands out into Pages: each page begins with the TopMargin band, the first one
        ''' then with the ReportHeader, and every one with the PageHeader; the Detail band follows
        ''' once per row of the DataMember table, then the GroupFooter bands and the ReportFooter.
        ''' A band that does not fit in what is left of the page starts a new page.
        ''' </summary>
        Public Sub CreateDocument()
            Pages.Clear()
            page = Nothing
            Dim rowCount As Integer = -1
            If TypeOf DataSource Is DataSet AndAlso CType(DataSource, DataSet).Tables.Contains(DataMember) Then
                rowCount = CType(DataSource, DataSet).Tables(DataMember).Rows.Count
            End If
            Dim detail As DetailBand = Bands.OfType(Of DetailBand)().FirstOrDefault()
            For Each rowIndex As Integer In If(rowCount < 0, {-1}, Enumerable.Range(0, rowCount))
                PlaceBody(detail, rowIndex)
            Next
            For Each footer As GroupFooterBand In Bands.OfType(Of GroupFooterBand)()
                PlaceBody(footer, rowCount - 1)
            Next
            PlaceBody(Bands.OfType(Of ReportFooterBand)().FirstOrDefault(), rowCount - 1)
        End Sub

        Private Sub PlaceBody(ByVal band As Band, ByVal rowIndex As Integer)
            If page Is Nothing OrElse (pageHasBody AndAlso band IsNot Nothing AndAlso band.Height > spaceLeft) Then
                page = New Page()
                Pages.Add(page)
                spaceLeft = PageHeight - Margins.Top - Margins.Bottom
                pageHasBody = False
                Place(Bands.OfType(Of TopMarginBand)().FirstOrDefault(), -1)
                If Pages.Count = 1 Then Place(Bands.OfType(Of ReportHeaderBand)().FirstOrDefault(), -1)
                Place(Bands.OfType(Of PageHeaderBand)().FirstOrDefault(), -1)
            End If
            Place(band, rowIndex)
            If band IsNot Nothing Then pageHasBody = True
        End Sub

        Private Sub Place(ByVal band As Band, ByVal rowIndex As Integer)
            If band Is Nothing Then Return
            page.Lines.AddRange(band.Print(Pages.Count - 1, rowIndex))
            spaceLeft -= band.Height
        End Sub

        ''' <summary>Writes every page, headed by its number, to standard output.</summary>
        Public Sub Print()
            For i As Integer = 0 To Pages.Count - 1
                Console.WriteLine("=== Page " & (i + 1) & " ===")
                Console.WriteLine(Pages(i).ToString())
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
