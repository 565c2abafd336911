' Stand-in for the unvell.ReoGrid spreadsheet control (not served by the package registry): only the
' members that the program calls. It keeps a worksheet's cells, loads a plain template (one cell a
' line: its address, a tab, its text) and prints the cells of the printable range.
Imports System.Drawing.Printing
Imports System.IO

Namespace unvell.ReoGrid

    Public Structure CellPosition
        Public ReadOnly Row As Integer
        Public ReadOnly Col As Integer

        ''' <summary>An address such as "C3": column letters, then the row number from 1.</summary>
        Public Sub New(address As String)
            Dim letters As Integer = 0
            Do While letters < address.Length AndAlso Char.IsLetter(address(letters))
                Col = Col * 26 + (AscW(Char.ToUpperInvariant(address(letters))) - AscW("A"c) + 1)
                letters += 1
            Loop
            Col -= 1
            Row = Integer.Parse(address.Substring(letters)) - 1
        End Sub
    End Structure

    Public Structure RangePosition
        Public ReadOnly Row, Col, Rows, Cols As Integer

        Public Sub New(row As Integer, col As Integer, rows As Integer, cols As Integer)
            Me.Row = row
            Me.Col = col
            Me.Rows = rows
            Me.Cols = cols
        End Sub
    End Structure

    Public Class Worksheet
        Friend ReadOnly Cells As New Dictionary(Of Point, Object)

        Public Property PrintableRange As RangePosition

        Public Sub SetCellData(pos As CellPosition, data As Object)
            Cells(New Point(pos.Col, pos.Row)) = data
        End Sub

        Public Function GetCellData(address As String) As Object
            Dim pos As New CellPosition(address)
            Dim data As Object = Nothing
            Cells.TryGetValue(New Point(pos.Col, pos.Row), data)
            Return data
        End Function

        Public Function CreatePrintSession() As Print.PrintSession
            Return New Print.PrintSession(Me)
        End Function
    End Class

    Public Class ReoGridControl
        Inherits Control

        Public ReadOnly Property CurrentWorksheet As New Worksheet

        ''' <summary>
        ''' These properties only store what they are given and nothing in this stub reads them, so
        ''' unlike ReoGrid they change no menus, tabs, script or scroll spacing.
        ''' </summary>
        Public Property ColumnHeaderContextMenuStrip As ContextMenuStrip
        Public Property LeadHeaderContextMenuStrip As ContextMenuStrip
        Public Property RowHeaderContextMenuStrip As ContextMenuStrip
        Public Property SheetTabContextMenuStrip As ContextMenuStrip
        Public Property Script As String
        Public Property SheetTabNewButtonVisible As Boolean
        Public Property SheetTabVisible As Boolean
        Public Property SheetTabWidth As Integer
        Public Property ShowScrollEndSpacing As Boolean

        ''' <summary>
        ''' The format argument is ignored, and a line that does not split at tabs into exactly two
        ''' parts is skipped; ReoGrid itself reads its own XML format here.
        ''' </summary>
        Public Sub Load(stream As Stream, format As IO.FileFormat)
            CurrentWorksheet.Cells.Clear()
            Using reader As New StreamReader(stream, System.Text.Encoding.UTF8)
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    Dim parts() As String = line.Split(ControlChars.Tab)
                    If parts.Length = 2 Then CurrentWorksheet.SetCellData(New CellPosition(parts(0)), parts(1))
                Loop
            End Using
        End Sub
    End Class

End Namespace

Namespace unvell.ReoGrid.IO
    Public Enum FileFormat
        ReoGridFormat
    End Enum
End Namespace

Namespace unvell.ReoGrid.Print

    ''' <summary>Prints the cells of the sheet's printable range as a grid on one page.</summary>
    Public Class PrintSession
        Public ReadOnly Property PrintDocument As New PrintDocument
        Private ReadOnly sheet As Worksheet

        Friend Sub New(sheet As Worksheet)
            Me.sheet = sheet
            AddHandler PrintDocument.PrintPage, AddressOf PrintPage
        End Sub

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            Dim range As RangePosition = sheet.PrintableRange
            ' Only the rows and columns up to the last filled cell take room on the page.
            Dim rows As Integer = 0, cols As Integer = 0
            For Each cell In sheet.Cells
                If cell.Key.Y >= range.Row AndAlso cell.Key.Y < range.Row + range.Rows AndAlso cell.Key.X >= range.Col AndAlso cell.Key.X < range.Col + range.Cols Then
                    rows = Math.Max(rows, cell.Key.Y - range.Row + 1)
                    cols = Math.Max(cols, cell.Key.X - range.Col + 1)
                End If
            Next
            If rows = 0 Then Return
            Dim bounds As Rectangle = e.MarginBounds
            Dim width As Single = CSng(bounds.Width / cols)
            Dim height As Single = CSng(Math.Min(30, bounds.Height / rows))
            ' Every cell prints in this one fixed font, at equal widths and at most 30 units high,
            ' instead of with the sheet's own styles and sizes as in ReoGrid.
            Using font As New Font("WenQuanYi Micro Hei", 8), format As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.Character}
                For r As Integer = 0 To rows - 1
                    For c As Integer = 0 To cols - 1
                        Dim cellBounds As New RectangleF(bounds.Left + c * width, bounds.Top + r * height, width, height)
                        e.Graphics.DrawRectangle(Pens.Gray, cellBounds.X, cellBounds.Y, cellBounds.Width, cellBounds.Height)
                        Dim data As Object = Nothing
                        If sheet.Cells.TryGetValue(New Point(range.Col + c, range.Row + r), data) AndAlso data IsNot Nothing Then
                            e.Graphics.DrawString(data.ToString(), font, Brushes.Black, cellBounds, format)
                        End If
                    Next
                Next
            End Using
        End Sub
    End Class

End Namespace
