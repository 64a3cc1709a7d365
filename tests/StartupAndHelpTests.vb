''' <summary>The startup options dialog, the help commands and the licence view.</summary>
Public Class StartupAndHelpTests

    <Fact>
    Public Sub FirstStartShowsTheOptionsAndDontShowThisAgainStoresValue2()
        ' No answers are queued, so Run fails the test if any modal dialog appears while this work
        ' runs.
        Ui.Run(Sub()
                   CloseAll()
                   GetProductID()
                   ' With Value2 emptied, showing the main window is expected to open the options
                   ' form; after Don't Show is chosen, Value2 reads "True" and StartupOptions
                   ' returns False.
                   SetValue("Value2", "")
                   Dim main = Global.TAcctAnalyzer.My.MyProject.Forms.frmMain
                   main.Show()
                   ' Single fails the test unless exactly one options form is open.
                   Dim options = Application.OpenForms.OfType(Of frmStartupOpts).Single()
                   Assert.True(options.Visible)
                   options.RadioButtonDontShow.Checked = True
                   options.ButtonEnter.PerformClick()
                   Assert.Equal("True", GetValue("Value2"))
                   Assert.False(main.StartupOptions())
               End Sub)
    End Sub

    <Fact>
    Public Sub StartupChoicesOpenRegistrationAndHelp()
        Ui.Run(Sub()
                   OpenMain(Editions.Free)
                   For Each choice In {"Register", "UserGuide", "AccountingPrimer"}
                       Dim options As New frmStartupOpts
                       options.Show()
                       ' The radio button is found by name suffix through all nested containers,
                       ' because Controls.Find is called with searchAllChildren True; index 0
                       ' takes the first match.
                       DirectCast(options.Controls.Find("RadioButton" & choice, True)(0), RadioButton).Checked = True
                       options.ButtonEnter.PerformClick()
                       Assert.True(options.IsDisposed)
                   Next
               End Sub, Reply("Close"), Reply("OK"), Reply("OK"))
        ' Messages records only dialogs that carry message box text, so the "Close" reply to the
        ' first choice adds nothing and two entries remain for the three answers.
        Assert.Equal({"No Help Available. Cannot Find Help File!", "No Help Available. Cannot Find Help File!"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub HelpMenusSayThatNoHelpIsAvailable()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   main.mnuHelpContents.PerformClick()
                   main.mnuHelpIndex.PerformClick()
               End Sub, Reply("OK"), Reply("OK"))
        ' Each help menu click raises one dialog with text, answered by one of the two queued OK
        ' replies.
        Assert.Equal(2, Ui.Messages.Count)
    End Sub

    <Fact>
    Public Sub AboutBoxViewsTheLicense()
        ' Set inside an answer on the UI thread and read here after Run has returned.
        Dim licence As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   ' The path is built next to the test assembly, so the licence view loads the
                   ' copy that ships with the tests.
                   LicenseFilePath = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(frmLicense).Assembly.Location), "License\License.rtf")
                   ' The about box opens modally: the first answer clicks its licence button, the
                   ' second handles the licence form, and the third clicks OK.
                   main.mnuHelpAbout.PerformClick()
               End Sub, Sub(f) DirectCast(f, frmAbout).btnLicense.PerformClick(),
               Sub(f)
                   ' The text is read while the licence form is still open, then the same form
                   ' goes to the Close reply.
                   licence = DirectCast(f, frmLicense).RichTextBoxLicense.Text
                   Reply("Close")(f)
               End Sub, Reply("OK"))
        Assert.Contains("Breeze T-Accounts", licence)
        Assert.Contains("Copyright", licence)
    End Sub

End Class
