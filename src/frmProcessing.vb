''' <summary>
''' Declares frmProcessing as a class with no members and no behavior.
''' </summary>
Public Class frmProcessing
End Class
