' Stand-in for unvell.ReoGrid, the spreadsheet control that both APACHE forms load their score-sheet
' template into and print through; NuGet does not serve it. It has only the members the program
' calls: the worksheet keeps the cells it is given, and its print session prints the cells of the
' printable range as rows of text.
Imports System.Drawing.Printing
Imports System.IO

Namespace Global.unvell.ReoGrid

    Public Class ReoGridControl
        Inherits Control

        Public Property ColumnHeaderContextMenuStrip As ContextMenuStrip
        Public Property LeadHeaderContextMenuStrip As ContextMenuStrip
        Public Property RowHeaderContextMenuStrip As ContextMenuStrip
        Public Property SheetTabContextMenuStrip As ContextMenuStrip
        Public Property Script As String
        Public Property SheetTabNewButtonVisible As Boolean
        Public Property SheetTabVisible As Boolean
        Public Property SheetTabWidth As Integer
        Public Property ShowScrollEndSpacing As Boolean
        Public ReadOnly Property CurrentWorksheet As New Worksheet

        ''' <summary>
        ''' Reads a sheet saved as UTF-8 text: one line a row, its cells separated by tabs.
        ''' </summary>
        Public Sub Load(ByVal stream As Stream, ByVal format As IO.FileFormat)
            Using reader As New StreamReader(stream, System.Text.Encoding.UTF8)
                Dim row As Integer = 0
                Do While reader.Peek() >= 0
                    Dim cells() As String = reader.ReadLine().Split(ControlChars.Tab)
                    For col As Integer = 0 To cells.Length - 1
                        If cells(col) <> "" Then CurrentWorksheet.SetCellData(New CellPosition(row, col), cells(col))
                    Next
                    row += 1
                Loop
            End Using
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Cells As New Dictionary(Of (Integer, Integer), Object)
        Public Property PrintableRange As RangePosition

        Public Sub SetCellData(ByVal position As CellPosition, ByVal data As Object)
            Cells((position.Row, position.Col)) = data
        End Sub

        Public Function CreatePrintSession() As Print.PrintSession
            Return New Print.PrintSession(Me)
        End Function
    End Class

    Public Structure CellPosition
        Public ReadOnly Row, Col As Integer

        Public Sub New(ByVal row As Integer, ByVal col As Integer)
            Me.Row = row
            Me.Col = col
        End Sub

        ''' <summary>
        ''' An address such as "B3": the column's letters, then the row's number counted from 1.
        ''' </summary>
        Public Sub New(ByVal address As String)
            Dim letters As Integer = address.TakeWhile(AddressOf Char.IsLetter).Count()
            For Each c As Char In address.Substring(0, letters).ToUpperInvariant()
                Col = Col * 26 + AscW(c) - AscW("A"c) + 1
            Next
            Col -= 1
            Row = CInt(address.Substring(letters)) - 1
        End Sub
    End Structure

    Public Structure RangePosition
        Public ReadOnly Row, Col, Rows, Cols As Integer

        Public Sub New(ByVal row As Integer, ByVal col As Integer, ByVal rows As Integer, ByVal cols As Integer)
            Me.Row = row
            Me.Col = col
            Me.Rows = rows
            Me.Cols = cols
        End Sub
    End Structure

    Namespace IO
        Public Enum FileFormat
            ReoGridFormat = 1
        End Enum
    End Namespace

    Namespace Print
        Public Class PrintSession
            Public ReadOnly Property PrintDocument As New PrintDocument

            Friend Sub New(ByVal sheet As Worksheet)
                AddHandler PrintDocument.PrintPage,
                    Sub(sender, e)
                        Dim range As RangePosition = sheet.PrintableRange
                        Dim inRange = sheet.Cells.Where(Function(c) c.Key.Item1 >= range.Row AndAlso c.Key.Item1 < range.Row + range.Rows AndAlso c.Key.Item2 >= range.Col AndAlso c.Key.Item2 < range.Col + range.Cols).ToList()
                        If inRange.Count = 0 Then Return
                        Dim width As Single = e.MarginBounds.Width / (inRange.Max(Function(c) c.Key.Item2) - range.Col + 1)
                        Using font As New Font("宋体", 10)
                            For Each cell In inRange
                                e.Graphics.DrawString(Convert.ToString(cell.Value), font, Brushes.Black,
                                    e.MarginBounds.Left + (cell.Key.Item2 - range.Col) * width,
                                    e.MarginBounds.Top + (cell.Key.Item1 - range.Row) * font.Height * 1.5F)
                            Next
                        End Using
                    End Sub
            End Sub
        End Class
    End Namespace

End Namespace
