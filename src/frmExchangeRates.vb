''' <summary>
''' Opened from the History menu; it has no members of its own.
''' </summary>
Public Class frmExchangeRates
    Inherits System.Windows.Forms.Form
End Class
