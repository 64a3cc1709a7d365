''' <summary>
''' Report form whose Load handler is empty, so loading runs no setup.
''' </summary>
Public Class frmReports

    Private Sub frmReports_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
