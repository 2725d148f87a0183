''' <summary>
''' The processing window that Module2's frmProcess and mainFrmProcessing are declared as; nothing
''' opens it.
''' </summary>
Public Class frmProcessing
    Inherits System.Windows.Forms.Form
End Class
