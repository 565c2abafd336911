' Stand-in for the Excel host program (CreateObject("Excel.Application")), which this machine lacks:
' only the members that 查询's export calls. When it is made visible, it writes each sheet it holds to
' <sheet name>.csv in the working folder, so that the export can be read.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Excel

    <ProgId("Excel.Application"), ComVisible(True)>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>
        ''' Setting True writes each sheet to &lt;name&gt;.csv in the working folder instead of
        ''' showing a window as Excel does; setting False does nothing.
        ''' </summary>
        Public WriteOnly Property Visible As Boolean
            Set(value As Boolean)
                If Not value Then Return
                For Each book As Workbook In Workbooks.Books
                    For Each sheet As Worksheet In book.Sheets
                        sheet.Save(Path.Combine(Environment.CurrentDirectory, sheet.Name & ".csv"))
                    Next
                Next
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Books As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim book As New Workbook
            Books.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Sheets As New List(Of Worksheet) From {New Worksheet With {.Name = "Sheet1"}}

        ''' <summary>The sheet at a 1-based index.</summary>
        Public ReadOnly Property Worksheets(index As Integer) As Worksheet
            Get
                Return Sheets(index - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Public Property Name As String

        ''' <summary>The cell at a 1-based row and column.</summary>
        Public Property Cells(row As Integer, column As Integer) As Object
            Get
                ' Gives the stored value or Nothing, where Excel's Cells(row, column) gives a
                ' Range.
                Dim value As Object = Nothing
                Values.TryGetValue(Tuple.Create(row, column), value)
                Return value
            End Get
            Set(value As Object)
                Values(Tuple.Create(row, column)) = value
            End Set
        End Property

        ''' <summary>All the cells.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, 0, 0)
            End Get
        End Property

        ''' <summary>The cell at an address such as "A2".</summary>
        Public ReadOnly Property Range(address As String) As Range
            Get
                ' Reads only one cell's address such as "B3"; Excel also takes ranges such as
                ' "A1:B2", which fail to parse here.
                Dim letters As Integer = 0, column As Integer = 0
                Do While Char.IsLetter(address(letters))
                    column = column * 26 + AscW(Char.ToUpperInvariant(address(letters))) - AscW("A"c) + 1
                    letters += 1
                Loop
                Return New Range(Me, Integer.Parse(address.Substring(letters)), column, 1, 1)
            End Get
        End Property

        Friend Sub Save(csvFile As String)
            Dim rows As Integer = 0, columns As Integer = 0
            For Each key In Values.Keys
                rows = Math.Max(rows, key.Item1)
                columns = Math.Max(columns, key.Item2)
            Next
            Dim text As New StringBuilder
            For row As Integer = 1 To rows
                Dim fields As New List(Of String)
                For column As Integer = 1 To columns
                    Dim field As String = Convert.ToString(Cells(row, column))
                    If field.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then field = """" & field.Replace("""", """""") & """"
                    fields.Add(field)
                Next
                text.AppendLine(String.Join(",", fields))
            Next
            File.WriteAllText(csvFile, text.ToString(), New UTF8Encoding(True))
        End Sub
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly row, column, rows, columns As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer, rows As Integer, columns As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.column = column
            Me.rows = rows
            Me.columns = columns
        End Sub

        Public Function Resize(rows As Integer, columns As Integer) As Range
            Return New Range(sheet, row, column, rows, columns)
        End Function

        ''' <summary>Takes a two-dimensional array, one element a cell from the top-left.</summary>
        Public WriteOnly Property Value As Object(,)
            Set(values As Object(,))
                For r As Integer = 0 To rows - 1
                    For c As Integer = 0 To columns - 1
                        sheet.Cells(row + r, column + c) = values(r, c)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                ' Gives this same range, where Excel gives the whole columns it spans.
                Return Me
            End Get
        End Property

        ''' <summary>A comma-separated file has no column widths.</summary>
        Public Sub AutoFit()
        End Sub
    End Class

End Namespace
