' Prints a DataGridView as a plain paged table. Print copies the column headers and each non-new
' row into shared lists as strings, resets the paging state and starts the PrintDocument.
' PrintDoc_PrintPage then runs once per page, reading those lists and moving the shared row index
' on until every row is drawn. Because all of this state is shared, calls to Print must not
' overlap.
Imports System.Drawing.Printing

Public NotInheritable Class PrintReport
    Private Shared textFormat As StringFormat
    Private Shared headerFormat As StringFormat
    Private Shared printFontFamily As New FontFamily("")
    Private Shared normalFont As New Font(printFontFamily, 12.0F, FontStyle.Regular, GraphicsUnit.Pixel)
    Private Shared titleFont As New Font(printFontFamily, 20.0F, FontStyle.Bold, GraphicsUnit.Pixel)
    Private Shared boldFont As New Font(printFontFamily, 12.0F, FontStyle.Bold, GraphicsUnit.Pixel)
    Private Shared titleText As String
    Private Shared subtitleText As String
    Private Shared headerText As String
    Private Shared footerText As String
    Private Shared dateText As String
    Private Shared columnCount As Short
    Private Shared rowCount As Short
    Private Shared hasHeader As Boolean
    Private Shared rowIndex As Short
    Private Shared columnWidths As New ArrayList
    Private Shared columnNames As New ArrayList
    Private Shared rowValues As New ArrayList
    Private Shared pageWidth As Short
    Private Shared pageHeight As Short
    Private Shared WithEvents PrintDoc As New PrintDocument
    Private Shared gridView As DataGridView
    Private Shared lines As New List(Of String)
    Private Shared extraLines As New List(Of String)
    Private Shared firstPage As Boolean = True
    Private Shared printHeader As Boolean = True
    Private Shared pageNumber As Short = 0

    ''' <summary>
    ''' Prints the grid to the default printer: a title, the column names and every row, over as
    ''' many pages as the rows need.
    ''' </summary>
    Public Shared Sub Print(ByVal grid As DataGridView)
        ' FindForm returns Nothing when the grid is not on a form, and reading Text then throws.
        titleText = grid.FindForm().Text
        ' Day, full month name and four-digit year, in the current culture.
        dateText = Date.Now.ToString("dd MMMM yyyy")
        ' CShort throws OverflowException above 32767, which limits columns here and rows at the
        ' count below.
        columnCount = CShort(grid.Columns.Count)
        columnNames.Clear()
        rowValues.Clear()
        For Each column As DataGridViewColumn In grid.Columns
            columnNames.Add(column.HeaderText)
        Next
        For Each row As DataGridViewRow In grid.Rows
            ' Skips the placeholder row of an editable grid, so it is not printed as an empty
            ' line.
            If Not row.IsNewRow Then
                Dim values(columnCount - 1) As String
                For i = 0 To columnCount - 1
                    ' Convert.ToString turns a Nothing or DBNull cell value into an empty string.
                    values(i) = Convert.ToString(row.Cells(i).Value)
                Next
                rowValues.Add(values)
            End If
        Next
        rowCount = CShort(rowValues.Count)
        ' Resetting these three lets a later call start again at the first row and page, with the
        ' title.
        rowIndex = 0
        pageNumber = 0
        firstPage = True
        PrintDoc.DocumentName = titleText
        ' Raises PrintPage repeatedly until a handler leaves HasMorePages False.
        PrintDoc.Print()
    End Sub

    ''' <summary>
    ''' Draws one page: the title and date on the first page, the column names on every page, then
    ''' rows until the page is full. Asks for another page while rows remain.
    ''' </summary>
    Private Shared Sub PrintDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDoc.PrintPage
        Dim g = e.Graphics
        Dim bounds = e.MarginBounds
        pageNumber += 1S
        ' y is the next free vertical position inside the margins.
        Dim y As Single = bounds.Top
        If firstPage Then
            g.DrawString(titleText, titleFont, Brushes.Black, bounds.Left, y)
            y += titleFont.GetHeight(g)
            g.DrawString(dateText, normalFont, Brushes.Black, bounds.Left, y)
            y += normalFont.GetHeight(g) * 2
            firstPage = False
        End If
        ' Each column is as wide as the widest column name, so the page holds them side by side.
        Dim cellWidth As Single = 0
        For i = 0 To columnCount - 1
            ' Adds 10 pixels of padding. For example, names measuring 40 and 65 give 75 for every
            ' column.
            cellWidth = Math.Max(cellWidth, g.MeasureString(CStr(columnNames(i)), boldFont).Width + 10)
        Next
        ' Adds 4 pixels of spacing between lines.
        Dim lineHeight = boldFont.GetHeight(g) + 4
        If printHeader Then
            For i = 0 To columnCount - 1
                g.DrawString(CStr(columnNames(i)), boldFont, Brushes.Black, bounds.Left + i * cellWidth, y)
            Next
            y += lineHeight
        End If
        ' For example, with Bottom at 1000, y at 900 and lineHeight 20, rows start at 900, 920,
        ' 940, 960 and 980, so five fit.
        While rowIndex < rowCount AndAlso y + lineHeight <= bounds.Bottom
            Dim values = CType(rowValues(rowIndex), String())
            For i = 0 To columnCount - 1
                g.DrawString(values(i), normalFont, Brushes.Black, bounds.Left + i * cellWidth, y)
            Next
            y += lineHeight
            rowIndex += 1S
        End While
        ' Drawn on the bottom margin line, below the last row.
        g.DrawString(pageNumber.ToString(), normalFont, Brushes.Black, bounds.Left, bounds.Bottom)
        ' When this is True, PrintPage is raised again and continues from rowIndex.
        e.HasMorePages = rowIndex < rowCount
    End Sub
End Class
