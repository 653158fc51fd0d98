' Plain stand-in for the commercial reporting library, which cannot be had here: report controls
' that hold what the designer sets and print their text, with no fonts, measuring or drawing.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class PrintOnPageEventArgs
        Inherits EventArgs

        Public Sub New(ByVal pageIndex As Integer)
            Me.PageIndex = pageIndex
        End Sub

        ''' <summary>Zero-based index of the page being printed.</summary>
        Public ReadOnly Property PageIndex As Integer
    End Class

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub

        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Location As Point
        Public Property Size As Size
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Event PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        ''' <summary>
        ''' Raises PrintOnPage, reads the bound values from the given row of their table
        ''' (rowIndex -1: no row), and returns the lines this control prints.
        ''' </summary>
        Friend Function Print(ByVal pageIndex As Integer, ByVal rowIndex As Integer) As List(Of String)
            RaiseEvent PrintOnPage(Me, New PrintOnPageEventArgs(pageIndex))
            If Not Visible Then Return New List(Of String)
            For Each binding As XRBinding In DataBindings
                Dim tableAndColumn() As String = binding.DataMember.Split("."c)
                Dim table As DataTable = CType(binding.DataSource, DataSet).Tables(tableAndColumn(0))
                If rowIndex >= 0 AndAlso rowIndex < table.Rows.Count Then
                    CallByName(Me, binding.PropertyName, CallType.Set, Convert.ToString(table.Rows(rowIndex)(tableAndColumn(1))))
                End If
            Next
            Return PrintContent(pageIndex, rowIndex)
        End Function

        ''' <summary>
        ''' A control that holds others prints them, top to bottom and left to right; any other
        ''' prints its text, a line for each line of text.
        ''' </summary>
        Protected Overridable Function PrintContent(ByVal pageIndex As Integer, ByVal rowIndex As Integer) As List(Of String)
            Dim lines As New List(Of String)
            If Controls.Count > 0 Then
                For Each control As XRControl In Controls.OrderBy(Function(c) c.Location.Y).ThenBy(Function(c) c.Location.X)
                    lines.AddRange(control.Print(pageIndex, rowIndex))
                Next
            ElseIf Text <> "" Then
                lines.AddRange(Text.TrimEnd(ControlChars.Cr, ControlChars.Lf).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None))
            End If
            Return lines
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        ''' <summary>
        ''' Prints the row as one line, its cells joined by " | ". A cell that prints more than one
        ''' line (a cell holding other controls) makes the row print its cells' lines one after
        ''' another.
        ''' </summary>
        Protected Overrides Function PrintContent(ByVal pageIndex As Integer, ByVal rowIndex As Integer) As List(Of String)
            Dim cellLines As List(Of List(Of String)) = Cells.Select(Function(c) c.Print(pageIndex, rowIndex)).ToList()
            If cellLines.All(Function(l) l.Count <= 1) Then
                Return New List(Of String) From {String.Join(" | ", cellLines.Select(Function(l) If(l.Count = 0, "", l(0))))}
            End If
            Return cellLines.SelectMany(Function(l) l).ToList()
        End Function
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Protected Overrides Function PrintContent(ByVal pageIndex As Integer, ByVal rowIndex As Integer) As List(Of String)
            Return Rows.SelectMany(Function(r) r.Print(pageIndex, rowIndex)).ToList()
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

End Namespace
