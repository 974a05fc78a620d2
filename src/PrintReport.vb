Imports System.Drawing.Printing

''' <summary>
''' All state is Shared, so only one report can be prepared or printed at a time in the process.
''' </summary>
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
    ''' <summary>
    ''' As a Short, the row position overflows past 32767 rows.
    ''' </summary>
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
    ''' <summary>
    ''' Being Shared, these keep their values from one print job to the next.
    ''' </summary>
    Private Shared firstPage As Boolean = True
    Private Shared printHeader As Boolean = True
    Private Shared pageNumber As Short = 0
End Class
