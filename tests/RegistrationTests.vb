Imports System.IO

''' <summary>The registration dialog, the licence-key engine's answer and the edition the program shows.</summary>
Public Class RegistrationTests

    ''' <summary>
    ''' Builds a handler that fills the user name, serial number and activation key boxes on the
    ''' registration dialog and presses Register. An empty serial number is refused with a single
    ''' message, as EmptyBoxIsRefused checks.
    ''' </summary>
    Private Shared Function FillAndRegister(ByVal user As String, ByVal serial As String, ByVal key As String) As Action(Of Form)
        Return Sub(f)
                   Dim dialog = DirectCast(f, frmLicense_Register)
                   dialog.TextBoxUserName.Text = user
                   dialog.TextBoxSerialNumber.Text = serial
                   dialog.TextBoxActivationKey.Text = key
                   dialog.ButtonRegister.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub KeyIsRefusedAndTheEditionStaysFree()
        Dim edition As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain(Editions.Free)
                   GetRegistrationFilePath()
                   ' Deleting first lets the later File.Exists check show that a refused key
                   ' writes no registration file. File.Delete on a missing path does not throw.
                   File.Delete(RegsInfo.FilePath)
                   main.mnuHelpRegistrion.PerformClick()
                   Assert.Equal(Editions.Free, modGlobal.Edition)
                   Assert.False(File.Exists(RegsInfo.FilePath))
               End Sub, FillAndRegister("Pat Doe", "123456789", "ABCDE-FGHIJ-KLMNO-PQRST"), Reply("OK"),
               Sub(f)
                   edition = DirectCast(f, frmLicense_Register).ToolStripStatusLabelEdition.Text
                   ' Reply returns a handler, so it is applied to this same form directly after
                   ' the label is read.
                   Reply("Close")(f)
               End Sub)
        Assert.Contains("The Activation Key is not valid!", Ui.Messages)
        Assert.Equal("Edition: Free", edition)
    End Sub

    <Fact>
    Public Sub EmptyBoxIsRefused()
        Ui.Run(Sub()
                   OpenMain(Editions.Free)
                   Dim dialog As New frmLicense_Register
                   dialog.ShowDialog()
               End Sub, FillAndRegister("Pat Doe", "", "ABCDE"), Reply("OK"), Reply("Close"))
        Assert.Equal({"Enter the User Name, the Serial Number and the Activation Key!"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub GuardedJobStopsAtTheDialogInTheFreeEdition()
        Ui.Run(Sub()
                   Dim main = OpenMain(Editions.Free)
                   ' In the Free edition, File New stops at the dialog closed here, so no file
                   ' becomes open.
                   main.mnuFileNew.PerformClick()
                   Assert.False(main.FileIsOpen)
               End Sub, Reply("Close"))
    End Sub

    <Fact>
    Public Sub RegistrationFileIsReadBackAndItsKeyChecked()
        Ui.Run(Sub()
                   GetProductID()
                   GetRegistrationFilePath()
                   ' Writes ten encoded lines in this order: user name, product ID, serial, key, a
                   ' False flag, two zeros and three empty strings. The key is read back unchanged
                   ' but not accepted, so the edition set to Full just below ends as Free.
                   File.WriteAllLines(RegsInfo.FilePath, {EncodeValue("Pat Doe"), EncodeValue(ProductID), EncodeValue(123456789),
                       EncodeValue("ABCDE-FGHIJ"), EncodeValue(False), EncodeValue(0), EncodeValue(0), EncodeValue(""), EncodeValue(""), EncodeValue("")})
                   Edition = Editions.Full
                   Using dialog As New frmLicense_Register
                       Assert.True(dialog.LoadRegistrationInfoFromFile())
                   End Using
                   File.Delete(RegsInfo.FilePath)
                   Assert.True(RegsInfo.LoadedFromFile)
                   Assert.Equal("Pat Doe", RegsInfo.UserName)
                   Assert.Equal(123456789, RegsInfo.SerialNumber)
                   Assert.Equal("ABCDE-FGHIJ", RegsInfo.ActivationKey)
                   Assert.Equal(Editions.Free, modGlobal.Edition)
                   ' The file is gone by now, so loading returns False and the user name is
                   ' cleared to an empty string.
                   Using dialog As New frmLicense_Register
                       Assert.False(dialog.LoadRegistrationInfoFromFile())
                   End Using
                   Assert.Equal("", RegsInfo.UserName)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditionFollowsTheKeyOptionAndTheTrialsUsed()
        RegsInfo_Reset()
        RegsInfo.TrialsAllowed = 5
        RegsInfo.TrialsUsed = 4
        ' With 5 trials allowed and 4 used, the edition is TrialActive. One more use through
        ' UpdateTrialsUsed makes 4 + 1 = 5, reaching the allowance, so the edition becomes
        ' TrialExpired and the count is written to the registration file.
        UpdateEdition(5, "")
        Assert.Equal(Editions.TrialActive, modGlobal.Edition)
        Assert.True(RegsInfo.IsTrialEdition)
        Ui.Run(Sub()
                   Using dialog As New frmLicense_Register
                       Assert.True(dialog.UpdateTrialsUsed())
                   End Using
               End Sub)
        Assert.Equal(5, RegsInfo.TrialsUsed)
        Assert.Equal(Editions.TrialExpired, modGlobal.Edition)
        Assert.True(File.Exists(RegsInfo.FilePath))
        File.Delete(RegsInfo.FilePath)
        ' When the first argument is 100, the key text decides between Full and Free; an argument
        ' of 0 gives Free even with the valid text.
        UpdateEdition(100, "KEY IS VALID")
        Assert.Equal(Editions.Full, modGlobal.Edition)
        UpdateEdition(100, "KEY IS NOT VALID")
        Assert.Equal(Editions.Free, modGlobal.Edition)
        UpdateEdition(0, "KEY IS VALID")
        Assert.Equal(Editions.Free, modGlobal.Edition)
        ' Resets again so that later tests do not inherit the trial counts held in RegsInfo.
        RegsInfo_Reset()
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheEdition()
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain(Editions.Free)
                   main.mnuHelpAbout.PerformClick()
               End Sub, Sub(f)
                            Dim about = DirectCast(f, frmAbout)
                            shown = about.LabelEdition.Text
                            about.btnOK.PerformClick()
                        End Sub)
        Assert.Equal("Edition: Free", shown)
    End Sub

End Class
