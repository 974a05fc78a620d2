' Sets up the form's constructor, its disposal, a set of in-memory DataTables with their own
' DataColumn objects, a TripleDES provider with key and IV buffers, and three Object-typed
' settings. All of these are instance fields, so their initializers run before the constructor
' body, and every other part of Form1 shares the same instances. The columns are created blank,
' with no name or data type, and are not yet attached to any table. Dispose releases the component
' container and then always hands off to the base form.
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every table, column and crypto field initializer above and below has already run by the time
    ''' this body executes, so InitializeComponent can reach all of them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Table names are built from character codes joined at run time. _firstLineTable is built from
    ''' the identical code sequence, so the two tables share a TableName and cannot be held in the
    ''' same DataSet together.
    ''' </summary>
    Dim _table01 As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(95) & Chr(100) & Chr(97) & Chr(116) & Chr(97))
    ''' <summary>
    ''' Each table gets its own DataColumn instances because a DataColumn can belong to only one
    ''' DataTable. Adding a column already owned by another table throws an ArgumentException.
    ''' </summary>
    Dim _table01Column1 As DataColumn = New DataColumn
    Dim _table01Column2 As DataColumn = New DataColumn
    Dim _table01Column3 As DataColumn = New DataColumn
    Dim _table01Column4 As DataColumn = New DataColumn
    Dim _table01Column5 As DataColumn = New DataColumn
    Dim _table01Column6 As DataColumn = New DataColumn

    ''' <summary>
    ''' Same name sequence as _secondLineTable, so the same one-DataSet limit applies to this pair.
    ''' </summary>
    Dim SourceTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(108) & Chr(105) & Chr(115) & Chr(116))

    Dim _table02Column1 As DataColumn = New DataColumn
    Dim _table02Column2 As DataColumn = New DataColumn
    Dim _table02Column3 As DataColumn = New DataColumn
    Dim _table02Column4 As DataColumn = New DataColumn
    Dim _table02Column5 As DataColumn = New DataColumn
    Dim _table02Column6 As DataColumn = New DataColumn

    Dim ResultTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(69))

    Dim _table03Column1 As DataColumn = New DataColumn
    Dim _table03Column2 As DataColumn = New DataColumn
    Dim _table03Column3 As DataColumn = New DataColumn
    Dim _table03Column4 As DataColumn = New DataColumn
    Dim _table03Column5 As DataColumn = New DataColumn
    Dim _table03Column6 As DataColumn = New DataColumn
    Dim HistoryTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(70))


    Dim _table04Column1 As DataColumn = New DataColumn
    Dim _table04Column2 As DataColumn = New DataColumn
    Dim _table04Column3 As DataColumn = New DataColumn
    Dim _table04Column4 As DataColumn = New DataColumn
    Dim _table04Column5 As DataColumn = New DataColumn
    Dim _table04Column6 As DataColumn = New DataColumn

    ''' <summary>
    ''' Same name sequence as _firstColumnTable.
    ''' </summary>
    Dim FilteredTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(115))
    Dim _table05Column1 As DataColumn = New DataColumn
    Dim _table05Column2 As DataColumn = New DataColumn
    Dim _table05Column3 As DataColumn = New DataColumn
    Dim _table05Column4 As DataColumn = New DataColumn
    Dim _table05Column5 As DataColumn = New DataColumn
    Dim _table05Column6 As DataColumn = New DataColumn
    ''' <summary>
    ''' Same name sequence as _secondColumnTable.
    ''' </summary>
    Dim SecondFilteredTable As DataTable = New DataTable(Chr(101) & Chr(102) & Chr(105) & Chr(108) & Chr(101) & Chr(114) & Chr(101) & Chr(115) & Chr(117) & Chr(108) & Chr(116))
    Dim _table06Column1 As DataColumn = New DataColumn
    Dim _table06Column2 As DataColumn = New DataColumn
    Dim _table06Column3 As DataColumn = New DataColumn
    Dim _table06Column4 As DataColumn = New DataColumn
    Dim _table06Column5 As DataColumn = New DataColumn
    Dim _table06Column6 As DataColumn = New DataColumn
    Dim _checkedTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(82))

    Dim _table07Column1 As DataColumn = New DataColumn
    Dim _table07Column2 As DataColumn = New DataColumn
    Dim _table07Column3 As DataColumn = New DataColumn
    Dim _table07Column4 As DataColumn = New DataColumn
    Dim _table07Column5 As DataColumn = New DataColumn
    Dim _table07Column6 As DataColumn = New DataColumn
    Dim _otherCheckedTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(49))
    Dim _table08Column1 As DataColumn = New DataColumn
    Dim _table08Column2 As DataColumn = New DataColumn
    Dim _table08Column3 As DataColumn = New DataColumn
    Dim _table08Column4 As DataColumn = New DataColumn
    Dim _table08Column5 As DataColumn = New DataColumn
    Dim _table08Column6 As DataColumn = New DataColumn
    Dim _matchTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(50))
    Dim _table09Column1 As DataColumn = New DataColumn
    Dim _table09Column2 As DataColumn = New DataColumn
    Dim _table09Column3 As DataColumn = New DataColumn
    Dim _table09Column4 As DataColumn = New DataColumn
    Dim _table09Column5 As DataColumn = New DataColumn
    Dim _table09Column6 As DataColumn = New DataColumn
    Dim _pastWinnersTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(87) & Chr(75))
    Dim _table10Column1 As DataColumn = New DataColumn
    Dim _table10Column2 As DataColumn = New DataColumn
    Dim _table10Column3 As DataColumn = New DataColumn
    Dim _table10Column4 As DataColumn = New DataColumn
    Dim _table10Column5 As DataColumn = New DataColumn
    Dim _table10Column6 As DataColumn = New DataColumn
    Dim _finalResultTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(95) & Chr(54))
    Dim _table11Column1 As DataColumn = New DataColumn
    Dim _table11Column2 As DataColumn = New DataColumn
    Dim _table11Column3 As DataColumn = New DataColumn
    Dim _table11Column4 As DataColumn = New DataColumn
    Dim _table11Column5 As DataColumn = New DataColumn
    Dim _table11Column6 As DataColumn = New DataColumn
    Dim _numbersTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(95) & Chr(69) & Chr(120) & Chr(116) & Chr(114) & Chr(97) & Chr(69))
    Dim _table12Column1 As DataColumn = New DataColumn
    Dim _table12Column2 As DataColumn = New DataColumn
    Dim _table12Column3 As DataColumn = New DataColumn
    Dim _table12Column4 As DataColumn = New DataColumn
    Dim _table12Column5 As DataColumn = New DataColumn
    Dim _table12Column6 As DataColumn = New DataColumn
    Dim _winningNumbersTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(95) & Chr(70) & Chr(114) & Chr(101) & Chr(105) & Chr(110) & Chr(100) & Chr(101) & Chr(110) & Chr(99) & Chr(101))
    Dim _table13Column1 As DataColumn = New DataColumn
    Dim _table13Column2 As DataColumn = New DataColumn
    Dim _table13Column3 As DataColumn = New DataColumn
    Dim _table13Column4 As DataColumn = New DataColumn
    Dim _table13Column5 As DataColumn = New DataColumn
    Dim _table13Column6 As DataColumn = New DataColumn
    Dim _drawsTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(95) & Chr(71) & Chr(114) & Chr(111) & Chr(117) & Chr(112) & Chr(82) & Chr(101) & Chr(115) & Chr(117) & Chr(108) & Chr(116))

    Dim _table14Column1 As DataColumn = New DataColumn
    Dim _table14Column2 As DataColumn = New DataColumn
    Dim _table14Column3 As DataColumn = New DataColumn
    Dim _table14Column4 As DataColumn = New DataColumn
    Dim _table14Column5 As DataColumn = New DataColumn
    Dim _table14Column6 As DataColumn = New DataColumn
    ''' <summary>
    ''' One provider instance lives as long as the form. The 24-byte key buffer matches the
    ''' three-key TripleDES key size, and the 8-byte IV matches the algorithm's 64-bit block.
    ''' </summary>
    Private _tripleDes As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider
    ''' <summary>
    ''' Exactly one TripleDES block long. Assigning an IV of any other length to the provider throws
    ''' a CryptographicException.
    ''' </summary>
    Private _initVector() As Byte = {0, 0, 0, 0, 0, 0, 0, 0}
    ' Placeholder: supply the 24-byte TripleDES key.
    Private _key() As Byte = New Byte(23) {}
    ''' <summary>
    ''' These three settings are typed Object and hold boxed Integers. Any arithmetic or comparison
    ''' on them binds late at run time, and a value of another type assigned later is accepted
    ''' without a compile-time check.
    ''' </summary>
    Private _filterMode As Object = 3
    Private _targetSum As Object = 149
    Private _wantedFirstNumber As Object = 0

    ''' <summary>
    ''' Tables 15 through 18 carry three columns each rather than six. Their name sequences repeat
    ''' those of _table01, SourceTable, FilteredTable and SecondFilteredTable in that order.
    ''' </summary>
    Dim _firstLineTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(95) & Chr(100) & Chr(97) & Chr(116) & Chr(97))
    Dim _table15Column1 As DataColumn = New DataColumn
    Dim _table15Column2 As DataColumn = New DataColumn
    Dim _table15Column3 As DataColumn = New DataColumn

    Dim _secondLineTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(108) & Chr(105) & Chr(115) & Chr(116))

    Dim _table16Column1 As DataColumn = New DataColumn
    Dim _table16Column2 As DataColumn = New DataColumn
    Dim _table16Column3 As DataColumn = New DataColumn

    Dim _firstColumnTable As DataTable = New DataTable(Chr(101) & Chr(82) & Chr(101) & Chr(99) & Chr(111) & Chr(114) & Chr(100) & Chr(115))
    Dim _table17Column1 As DataColumn = New DataColumn
    Dim _table17Column2 As DataColumn = New DataColumn
    Dim _table17Column3 As DataColumn = New DataColumn

    Dim _secondColumnTable As DataTable = New DataTable(Chr(101) & Chr(102) & Chr(105) & Chr(108) & Chr(101) & Chr(114) & Chr(101) & Chr(115) & Chr(117) & Chr(108) & Chr(116))
    Dim _table18Column1 As DataColumn = New DataColumn
    Dim _table18Column2 As DataColumn = New DataColumn
    Dim _table18Column3 As DataColumn = New DataColumn

    ''' <summary>
    ''' DebuggerNonUserCode tells the debugger to step over this method and hide it from the call
    ''' stack by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on the explicit Dispose path. When disposing is
            ' False, the call comes from finalization, and the objects it references may already
            ' have been finalized.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Running this in Finally guarantees the base form still releases its handle and child
            ' controls even if disposing a component throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
