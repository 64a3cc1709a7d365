' The user settings that modRegistry.SaveSettingsRegistry reads. The form belongs to the larger program
' that this one is part of, and nothing here opens it.
Public Class frmSettings
    Inherits System.Windows.Forms.Form

    Friend tbxUser As New TextBox
    Friend tbxCompany As New TextBox
    Friend tbxAddress As New TextBox
    Friend tbxCity As New TextBox
    Friend tbxState As New TextBox
    Friend tbxZip As New TextBox
    Friend tbxCountry As New TextBox
    Friend tbxTelNo As New TextBox
    Friend tbxEmailAddr As New TextBox
    Friend cmbxAddedDigit As New ComboBox

End Class
