''' <summary>
''' The file names, message texts and shared work fields that the statistics and the past-winner
''' filter use.
''' </summary>
Module Globals
    ' The winning numbers, six comma-separated numbers a line, beside the program.
    Public Const cTEXTFILE As String = "\NUMBER.TXT"
    ' The work copy that the statistics export writes before it replaces NUMBER.TXT.
    Public Const cTEXTFILE_1 As String = "\NUMBER_1.TXT"
    Public Const cCOMMA As String = ","
    Public Const cERROR As String = " ERROR"
    Public Const cERROR1 As String = " STATISTICS ERROR"
    Public Const cINSTALLATIONERROR As String = "NUMBER.TXT, the winning numbers, was not found beside the program, so no past winners were dropped."
    Public Const cINSTALLATIONERROR1 As String = "NUMBER.TXT, the winning numbers, was not found beside the program, so there are no statistics to show."
    Public Const cINSTALLATIONERROR2 As String = "A line of NUMBER.TXT is not six numbers; it was skipped."
    Public Const cCORRUPTWINNERERROR As String = "A line of NUMBER.TXT is not six numbers, so the combinations were kept without dropping past winners."
    Public Const cNUMBERPROBLEM As String = "The winning numbers could not be written back to NUMBER.TXT."

    Public LUM_1, LUM_2, LUM_3, LUM_4, LUM_5, LUM_6 As Integer
    Public WIN_1, WIN_2, WIN_3, WIN_4, WIN_5, WIN_6 As Integer
    Public isEqualCounter As Integer
    Public ROW_STATS As DataRow
    Public ROW_STATS_WIN As DataRow
    Public ROW_WIN As DataRow
End Module
