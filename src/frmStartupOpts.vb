''' <summary>
''' Startup options dialog where Enter acts on the checked radio button: it opens registration
''' modally, shows the help contents or a help topic over frmMain, or saves a do-not-show flag, and
''' closes the form in every case.
''' </summary>
Public Class frmStartupOpts
    Private Sub ButtonEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnter.Click
        ' Select Case True runs the first case whose Checked is True; with none checked, Case Else
        ' only closes.
        Select Case True
            Case RadioButtonRegister.Checked
                Me.Close()
                Dim RegisterDlg As frmLicense_Register = New frmLicense_Register()
                RegisterDlg.ShowDialog()
            Case RadioButtonUserGuide.Checked
                Me.Close()
                ShowHelp(frmMain, HelpNavigator.TableOfContents, "")
            Case RadioButtonAccountingPrimer.Checked
                Me.Close()
                ShowHelpTopic(frmMain, "AccountingPrimer.html")
            Case RadioButtonAnanlyzeTrans.Checked
                Me.Close()
                ShowHelpTopic(frmMain, "HowToAnalyzeTransactons.html")
            Case RadioButtonDontShow.Checked
                ' Only this choice writes a setting, and it does so before closing.
                SetValue("Value2", True)
                Me.Close()
            Case Else
                Me.Close()
        End Select

    End Sub
End Class
