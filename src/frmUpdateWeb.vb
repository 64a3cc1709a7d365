' The web update settings that modRegistry.SaveWebUpdateSettings reads. The form belongs to the larger
' program that this one is part of, and nothing here opens it.
Public Class frmUpdateWeb
    Inherits System.Windows.Forms.Form

    Friend tbxUpdateDate As New TextBox
    Friend tbxRBabook2Open As New TextBox
    Friend cmbxUpdateInterval As New ComboBox

End Class
