Imports System.IO

Partial Module modGlobal


   Public Const ApplicationTitle As String = "Breeze T-Accounts"
   Public ApplicationVersion As String
   Public ProductID As Integer
   ''' <summary>
   ''' Added to the major version in GetProductID, so major version 2 gives a ProductID of 10002.
   ''' </summary>
   Public ProductIDBase As Integer = 10000
   Public Edition As Editions = Editions.Free
   ''' <summary>
   ''' Key text passed to Simple3Des by both EncodeValue and DecodeValue, so both routines use the
   ''' same key.
   ''' </summary>
   Public Const PassWord As String = "YOUR_ENCRYPTION_PASSWORD"
   ''' <summary>
   ''' Module-wide registration state: GetRegistrationFilePath fills its FilePath, RegsInfo_Reset
   ''' clears it, and UpdateEdition reads its trial counts.
   ''' </summary>
   Public RegsInfo As RegistrationInfo
   Public Debugging As Boolean


   Public LicenseFilePath As String
   Public HelpFilePath As String


   Public Structure RegistrationInfo
      Dim FilePath As String
      Dim LoadedFromFile As Boolean
      Dim UserName As String
      Dim ProductID As Integer
      Dim SerialNumber As Integer
      Dim ActivationKey As String
      Dim IsTrialEdition As Boolean
      Dim TrialsAllowed As Integer
      Dim TrialsUsed As Integer
      Dim Value1 As String
      Dim Value2 As String
      Dim Value3 As String
   End Structure


   ''' <summary>
   ''' Every field is cleared except FilePath and LoadedFromFile, so the computed registration path
   ''' survives a reset.
   ''' </summary>
   Public Sub RegsInfo_Reset()
      RegsInfo.UserName = ""
      RegsInfo.ProductID = 0
      RegsInfo.SerialNumber = 0
      RegsInfo.ActivationKey = ""
      RegsInfo.IsTrialEdition = False
      RegsInfo.TrialsAllowed = 0
      RegsInfo.TrialsUsed = 0
      RegsInfo.Value1 = ""
      RegsInfo.Value2 = ""
      RegsInfo.Value3 = ""
   End Sub

   ''' <summary>
   ''' Sends the whole window of the form to the PowerPacks PrintForm component, and the wait cursor
   ''' is restored in Finally even when printing fails.
   ''' </summary>
   Public Sub PrintForm(ByVal TheForm As Form)
      'Print The Currrent Form
      Try
         'display the wait cursor
         TheForm.Cursor = Cursors.WaitCursor
         'set the Landscape orientation in the default page settings
         Dim PrtD As New PrintDialog
         Dim PrtOpt As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption
         PrtD.PrinterSettings.DefaultPageSettings.Landscape = True

         PrtOpt = Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow

         Dim PrtFrm As New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm

         ' PrintToPreview opens a preview window instead of sending the form straight to the
         ' printer.
         PrtFrm.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
         PrtFrm.Print(TheForm, PrtOpt)

      Catch ex As Exception
         MsgBox("Print Form Error Caused By: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
      Finally
         'restore the default cursor
         TheForm.Cursor = Cursors.Default
      End Try
   End Sub


   ''' <summary>
   ''' ProductID is kept only while the sum is at most 99999999, and larger sums or any exception
   ''' give 0. If GetProductVersion fails and returns 0, ProductID becomes 10000.
   ''' </summary>
   Public Sub GetProductID()
      Try
         Dim intlocal As Integer
         intlocal = GetProductVersion()
         If intlocal + ProductIDBase <= 99999999 Then
            ProductID = intlocal + ProductIDBase
         Else
            ProductID = 0
         End If
      Catch ex As Exception
         ProductID = 0
      End Try
   End Sub


   ''' <summary>
   ''' Stores the display title in ApplicationVersion as a side effect. After an exception it
   ''' returns 0, the Integer default, and ApplicationVersion keeps its earlier value.
   ''' </summary>
   Public Function GetProductVersion() As Integer
      Try

         Dim VersionNo As Integer = My.Application.Info.Version.Major
         ApplicationVersion = "Breeze T-Accounts" & " " & VersionNo
         Return VersionNo
      Catch ex As Exception
      End Try
   End Function


   ''' <summary>
   ''' Shows the license dialog only for Free and TrialExpired. Returns True when the edition is
   ''' already TrialActive or Full, or is at least TrialActive after the dialog closes, and False
   ''' otherwise, including after an exception.
   ''' </summary>
   Public Function CheckRegistration() As Boolean
      Try
         If Edition <= Editions.TrialExpired Then
            Dim LicenseForm As New frmLicense_Register
            LicenseForm.ShowDialog()
            If Edition >= Editions.TrialActive Then
               Return True
            End If
         Else
            Return True
         End If
      Catch ex As Exception
         MsgBox("Display Registration Form Error Caused By: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
      End Try
   End Function


   ''' <summary>
   ''' Sets Edition from OptValue: 1 to 15 marks a trial, above 15 depends on result, and zero or
   ''' less is Free. For OptValue 10 with 3 trials used of 5 allowed the edition is TrialActive, and
   ''' with 5 of 5 it is TrialExpired.
   ''' </summary>
   Public Sub UpdateEdition(ByVal OptValue As Integer, ByVal result As String)
      Try
         RegsInfo.IsTrialEdition = False

         Select Case OptValue
            Case Is > 0
               If OptValue <= 15 Then
                  RegsInfo.IsTrialEdition = True
                  If RegsInfo.TrialsUsed < RegsInfo.TrialsAllowed Then
                     Edition = Editions.TrialActive
                  Else
                     Edition = Editions.TrialExpired
                  End If
               Else
                  ' Only this text, after Trim removes outer spaces, grants Full; any other result
                  ' gives Free.
                  If Trim(result) = "KEY IS VALID" Then
                     Edition = Editions.Full
                  Else
                     Edition = Editions.Free
                  End If
               End If
            Case Else
               Edition = Editions.Free
         End Select

      Catch ex As Exception
         Edition = Editions.Free
      End Try
   End Sub

   ''' <summary>
   ''' The order of members matters, because CheckRegistration compares editions with &lt;= and
   ''' &gt;=, treating Free and TrialExpired as unlicensed and TrialActive and Full as usable.
   ''' </summary>
   Public Enum Editions

      Free
      TrialExpired
      TrialActive
      Full

   End Enum

   ''' <summary>
   ''' An empty string comes back on any exception, so an empty result can also signal failure.
   ''' </summary>
   Public Function EncodeValue(ByVal TheValue As String) As String
      Try
         Dim crypto As New Simple3Des(PassWord)
         Dim encrypted As String = crypto.EncryptData(TheValue)

         Return encrypted
      Catch ex As Exception
         Return ""
      End Try
   End Function


   ''' <summary>
   ''' A value that DecryptData cannot handle yields an empty string rather than an error.
   ''' </summary>
   Public Function DecodeValue(ByVal TheValue As String) As String
      Try
         Dim crypto As New Simple3Des(PassWord)
         Dim decrypted As String = crypto.DecryptData(TheValue)

         Return decrypted
      Catch ex As Exception
         Return ""
      End Try
   End Function


   ''' <summary>
   ''' Builds a .cfg path in the user's application data folder from the executable's product name
   ''' and major file version, so product name P with major version 2 gives P_2.cfg. Returns False
   ''' when any step throws.
   ''' </summary>
   Public Function GetRegistrationFilePath() As Boolean
      Try
         Dim FilePath As String
         ' Cleared first so no stale path from an earlier call remains if a later step throws.
         RegsInfo.FilePath = ""

         Dim fvi As FileVersionInfo
         fvi = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)

         RegsInfo.FilePath = Application.UserAppDataPath
         ' The backslash is added only when missing, so the separator is not doubled.
         If Right(RegsInfo.FilePath, 1) <> "\" Then RegsInfo.FilePath &= "\"
         FilePath = RegsInfo.FilePath & fvi.ProductName & "_" & fvi.FileMajorPart & ".cfg"
         RegsInfo.FilePath = FilePath
         Return True
      Catch ex As Exception
         MsgBox("Register License Path Error Caused By: " & ex.Message & " The License for this product could not be written to your machine and therefore requires Activation on each use.", MsgBoxStyle.Critical, ApplicationTitle)
      End Try
   End Function


   ''' <summary>
   ''' Points at License\License.rtf under the startup folder, and any exception sets the path to
   ''' empty.
   ''' </summary>
   Public Sub SetLicenseFilePath()
      Try
         LicenseFilePath = Application.StartupPath
         If Right(LicenseFilePath, 1) <> "\" Then LicenseFilePath &= "\"
         LicenseFilePath &= "License\" & "License.rtf"
      Catch ex As Exception
         LicenseFilePath = ""
      End Try
   End Sub


   ''' <summary>
   ''' Must run before the help routines below, since each checks File.Exists on HelpFilePath and
   ''' shows a message instead when the file is absent.
   ''' </summary>
   Public Sub SetHelpFilePath()
      Try
         HelpFilePath = Application.StartupPath
         If Right(HelpFilePath, 1) <> "\" Then HelpFilePath &= "\"
         HelpFilePath &= "BrzTAccts.chm"
      Catch ex As Exception
         HelpFilePath = ""
      End Try
   End Sub


   Public Sub ShowHelpIndex(ByVal TheForm As Form)
      Try
         If File.Exists(HelpFilePath) Then
            Help.ShowHelpIndex(TheForm, HelpFilePath)
         Else
            MsgBox("No Help Available. Cannot Find Help File!", MsgBoxStyle.Critical, ApplicationTitle)
         End If
      Catch ex As Exception
         MsgBox("Show Help Index Error caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
      End Try
   End Sub


   Public Sub ShowHelpTopic(ByVal TheForm As Form, ByVal TheTopic As String)
      Try
         If File.Exists(HelpFilePath) Then
            Help.ShowHelp(TheForm, HelpFilePath, HelpNavigator.Topic, TheTopic)
         Else
            MsgBox("No Help Available. Cannot Find Help File!", MsgBoxStyle.Critical, ApplicationTitle)
         End If
      Catch ex As Exception
         MsgBox("Show Help Topic Error caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
      End Try
   End Sub


   ''' <summary>
   ''' An empty TheTopic selects the overload without a parameter, which is how the
   ''' table-of-contents calls from frmMain open the help file.
   ''' </summary>
   Public Sub ShowHelp(ByVal TheForm As Form, ByVal Navigate As HelpNavigator, Optional ByVal TheTopic As String = "")
      Try
         If File.Exists(HelpFilePath) Then
            If Len(TheTopic) > 0 Then
               Help.ShowHelp(TheForm, HelpFilePath, Navigate, TheTopic)
            Else
               Help.ShowHelp(TheForm, HelpFilePath, Navigate)
            End If
         Else
            MsgBox("No Help Available. Cannot Find Help File!", MsgBoxStyle.Critical, ApplicationTitle)
         End If

      Catch ex As Exception
         MsgBox("Show Help Topic Error caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
      End Try
   End Sub


End Module
