''' <summary>
''' Fills an About box on load from the assembly's metadata, using the assembly file name when no
''' title is set. It gets the edition text by creating a registration form, calling its
''' DisplayEdition, copying its status label and then disposing it. The shared Edition value and
''' RegsInfo record decide whether the licensee, serial and key lines are shown or hidden. The
''' buttons close the box, open a web page in the default browser, or show the license form modally.
''' Each handler catches its errors and reports them in a message box instead of letting them
''' escape.
''' </summary>
Public Class frmAbout

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim AppTitle As String
            If My.Application.Info.Title <> "" Then
                AppTitle = My.Application.Info.Title
            Else
                ' GetFileNameWithoutExtension drops everything after the last dot, so an assembly
                ' named "My.App" would show as "My".
                AppTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
            End If
            Me.Text = String.Format("About {0}", AppTitle)
            'Initialize all of the text displayed on the About Box.
            Me.LabelProductName.Text = AppTitle
            Me.LabelVersion.Text = "Version: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor

            Dim dlgRegistration As New frmLicense_Register
            dlgRegistration.DisplayEdition()
            Me.LabelEdition.Text = dlgRegistration.ToolStripStatusLabelEdition.Text
            ' The edition text is copied before disposal, so the temporary form is used only to
            ' work out that text and is never shown.
            dlgRegistration.Dispose()
            Me.LabelCopyright.Text = My.Application.Info.Copyright & " " & "All rights reserved."
            Me.LabelCompanyName.Text = My.Application.Info.CompanyName
            Select Case Edition
                Case Is = Editions.TrialActive
                    Me.LabelLicenseTo.Text = "Licensed to: " & RegsInfo.UserName
                    Me.LabelSerialNumber.Text = "Serial Number: " & RegsInfo.SerialNumber
                    Me.LabelLicenseKey.Text = "Activation Key: " & RegsInfo.ActivationKey
                Case Is = Editions.Full
                    Me.LabelLicenseTo.Text = "Licensed to: " & RegsInfo.UserName
                    Me.LabelSerialNumber.Text = "Serial Number: " & RegsInfo.SerialNumber
                    Me.LabelLicenseKey.Text = "Activation Key: " & RegsInfo.ActivationKey
                ' Any edition other than an active trial or full hides the serial, key and machine
                ' labels.
                Case Else
                    Me.LabelLicenseTo.Text = "This Product is Licensed."
                    Me.LabelSerialNumber.Visible = False
                    Me.LabelLicenseKey.Visible = False
                    Me.LabelLicensedMachine.Visible = False
            End Select
            Me.LabelDescription.Text = My.Application.Info.Description
        Catch ex As Exception
            MsgBox("Load Error caused by: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel.LinkClicked
        Try
            Me.Cursor = Cursors.WaitCursor
            System.Diagnostics.Process.Start("http://www.vendor-site.example")
        Catch ex As Exception
            MsgBox("Link Error caused by: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' Finally restores the normal cursor whether or not starting the browser throws.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicense.Click
        Try
            Dim frmLic As New frmLicense
            frmLic.ShowDialog()
        Catch ex As Exception
            MsgBox("Call Load License Error:" & Err.Description, , "Breeze T-Accounts")
        End Try

    End Sub
End Class
