' The report font settings that modGlobal.ReportRBBook reads. The form belongs to the larger program
' that this one is part of, and nothing here opens it.
Public Class frmFonts
    Inherits System.Windows.Forms.Form

    Public FontDisplay As Font
    Public RptPenColor As Pen

End Class
