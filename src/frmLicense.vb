''' <summary>
''' Shows the licence text: on load the rich text box reads the file at LicenseFilePath, and any
''' load error goes to a message box.
''' </summary>
Public Class frmLicense

    Private Sub frmLicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            RichTextBoxLicense.LoadFile(LicenseFilePath)
        Catch ex As Exception
            MsgBox("Load License Error Caused By: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

End Class
