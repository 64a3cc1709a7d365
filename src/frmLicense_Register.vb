Imports System.IO

''' <summary>
''' Its methods share RegsInfo and Edition: loading a file and the Register button fill RegsInfo and
''' set Edition through CheckKey, saving writes RegsInfo out, and DisplayEdition shows Edition in
''' the status label.
''' </summary>
Public Class frmLicense_Register

    ''' <summary>
    ''' Reads the registration file at the path set by GetRegistrationFilePath into RegsInfo, checks the
    ''' stored key and sets the edition. Without a file RegsInfo is reset and False is returned.
    ''' </summary>
    Public Function LoadRegistrationInfoFromFile() As Boolean
        Try
            ' Resetting first means a missing file leaves no values from an earlier load, and
            ' LoadedFromFile turns True only after all ten fields are read.
            RegsInfo_Reset()
            RegsInfo.LoadedFromFile = False
            If GetRegistrationFilePath() = False OrElse File.Exists(RegsInfo.FilePath) = False Then Return False

            ' The file must hold at least ten lines in the order SaveRegistrationInfoToFile writes
            ' them; a shorter file, or a value that CInt or CBool can't convert, throws, and the
            ' catch returns False with RegsInfo partly filled.
            Dim values() As String = File.ReadAllLines(RegsInfo.FilePath)
            RegsInfo.UserName = DecodeValue(values(0))
            RegsInfo.ProductID = CInt(DecodeValue(values(1)))
            RegsInfo.SerialNumber = CInt(DecodeValue(values(2)))
            RegsInfo.ActivationKey = DecodeValue(values(3))
            RegsInfo.IsTrialEdition = CBool(DecodeValue(values(4)))
            RegsInfo.TrialsAllowed = CInt(DecodeValue(values(5)))
            RegsInfo.TrialsUsed = CInt(DecodeValue(values(6)))
            RegsInfo.Value1 = DecodeValue(values(7))
            RegsInfo.Value2 = DecodeValue(values(8))
            RegsInfo.Value3 = DecodeValue(values(9))
            RegsInfo.LoadedFromFile = True

            ' CheckKey runs after the file values are in place, so a key whose option value is in
            ' range replaces the TrialsAllowed read from the file.
            CheckKey(RegsInfo.SerialNumber, RegsInfo.ActivationKey)
            Return True
        Catch ex As Exception
            MsgBox("Load Registration Information Error Caused By: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Counts this run for a trial edition, writes the file back and updates the edition. Returns False
    ''' when the file can't be written.
    ''' </summary>
    Public Function UpdateTrialsUsed() As Boolean
        ' Non-trial editions return True without writing anything.
        If RegsInfo.IsTrialEdition = False Then Return True
        ' The count rises before the save, so it stays raised in memory even when the save fails.
        RegsInfo.TrialsUsed += 1
        If SaveRegistrationInfoToFile() = False Then Return False
        UpdateEdition(RegsInfo.TrialsAllowed, "")
        Return True
    End Function

    Public Sub DisplayEdition()
        Select Case Edition
            Case Editions.Full
                ToolStripStatusLabelEdition.Text = "Edition: Full"
            Case Editions.TrialActive
                ToolStripStatusLabelEdition.Text = "Edition: Trial (" & RegsInfo.TrialsUsed & " of " & RegsInfo.TrialsAllowed & " runs used)"
            Case Editions.TrialExpired
                ToolStripStatusLabelEdition.Text = "Edition: Trial Expired"
            Case Else
                ToolStripStatusLabelEdition.Text = "Edition: Free"
        End Select
    End Sub

    ''' <summary>
    ''' Checks a key through the licence-key engine LK and sets the edition from its option value and
    ''' result. A trial key's option value is the number of runs it allows.
    ''' </summary>
    Private Sub CheckKey(ByVal SerialNumber As Integer, ByVal ActivationKey As String)
        Dim Lic As License
        Lic.ProdID = ProductID
        Lic.Serial = SerialNumber
        Lic.PrivatePassword = PassWord
        Lic.CurrentKey = ActivationKey
        Lic.TestResult = LK.CheckKey(Lic.CurrentKey, Lic.ProdID, Lic.Serial, Lic.PrivatePassword, Lic.OptVal)
        ' Only an option value from 1 to MaxTrialRuns sets TrialsAllowed; for example 0 leaves the
        ' earlier value, while UpdateEdition still gets the raw value.
        If Lic.OptVal > 0 And Lic.OptVal <= MaxTrialRuns Then RegsInfo.TrialsAllowed = Lic.OptVal
        UpdateEdition(Lic.OptVal, Lic.TestResult)
    End Sub

    Private Function SaveRegistrationInfoToFile() As Boolean
        Try
            If GetRegistrationFilePath() = False Then Return False
            ' CreateDirectory also makes any missing parent folders and does nothing when the
            ' folder already exists.
            Directory.CreateDirectory(Path.GetDirectoryName(RegsInfo.FilePath))
            ' The ten lines must stay in the order LoadRegistrationInfoFromFile reads them, so a
            ' change to one list needs the same change in the other.
            File.WriteAllLines(RegsInfo.FilePath, {EncodeValue(RegsInfo.UserName), EncodeValue(RegsInfo.ProductID),
                EncodeValue(RegsInfo.SerialNumber), EncodeValue(RegsInfo.ActivationKey), EncodeValue(RegsInfo.IsTrialEdition),
                EncodeValue(RegsInfo.TrialsAllowed), EncodeValue(RegsInfo.TrialsUsed), EncodeValue(RegsInfo.Value1),
                EncodeValue(RegsInfo.Value2), EncodeValue(RegsInfo.Value3)})
            Return True
        Catch ex As Exception
            MsgBox("Save Registration Information Error Caused By: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
            Return False
        End Try
    End Function

    Private Sub frmLicense_Register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxSerialNumber.MaxLength = MaxIDLength
        TextBoxActivationKey.MaxLength = MaxKeyLength
        TextBoxUserName.Text = RegsInfo.UserName
        ' A serial number of 0 or less leaves the box empty instead of showing it.
        If RegsInfo.SerialNumber > 0 Then TextBoxSerialNumber.Text = RegsInfo.SerialNumber
        TextBoxActivationKey.Text = RegsInfo.ActivationKey
        DisplayEdition()
    End Sub

    Private Sub ButtonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        Try
            ' Trim makes a field holding only spaces count as empty.
            If Len(Trim(TextBoxUserName.Text)) = 0 Or Len(Trim(TextBoxSerialNumber.Text)) = 0 Or Len(Trim(TextBoxActivationKey.Text)) = 0 Then
                MsgBox("Enter the User Name, the Serial Number and the Activation Key!", MsgBoxStyle.Exclamation, ApplicationTitle)
                Exit Sub
            End If
            ' IsNumeric also accepts values such as 12.6, which CInt below rounds to 13, and a
            ' value outside the Integer range makes CInt throw into the catch.
            If Not IsNumeric(TextBoxSerialNumber.Text) OrElse Len(Trim(TextBoxSerialNumber.Text)) > MaxIDLength Then
                MsgBox("The Serial Number must be a number of at most " & MaxIDLength & " digits!", MsgBoxStyle.Exclamation, ApplicationTitle)
                Exit Sub
            End If

            CheckKey(CInt(TextBoxSerialNumber.Text), Trim(TextBoxActivationKey.Text))
            ' Acceptance follows the numeric order of Editions: any value at or above TrialActive
            ' counts as valid.
            If Edition >= Editions.TrialActive Then
                PictureBoxResult.Image = My.Resources.Valid
                RegsInfo.UserName = Trim(TextBoxUserName.Text)
                RegsInfo.ProductID = ProductID
                RegsInfo.SerialNumber = CInt(TextBoxSerialNumber.Text)
                RegsInfo.ActivationKey = Trim(TextBoxActivationKey.Text)
                ' The save result is ignored, so a failed save shows its own message but the valid
                ' image and the new RegsInfo values remain.
                SaveRegistrationInfoToFile()
            Else
                PictureBoxResult.Image = My.Resources.Invalid
                MsgBox("The Activation Key is not valid!", MsgBoxStyle.Exclamation, ApplicationTitle)
            End If
        Catch ex As Exception
            MsgBox("Register Error Caused By: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
        Finally
            ' Finally refreshes the label even after an invalid key or an error, since CheckKey
            ' may already have changed Edition.
            DisplayEdition()
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

End Class
