Partial Module modRegistry


   ''' <summary>
   ''' Settings go through the Visual Basic SaveSetting/GetSetting store under the application name
   ''' ApplicationVersion. A different ApplicationVersion value therefore reads a separate set and
   ''' does not see earlier values. Failures are shown in a message box and are not thrown to the
   ''' caller.
   ''' </summary>
   Public Sub SetLastFileOpened(ByVal FilePath As String)
      Try
         SaveSetting(ApplicationVersion, "Last File Opened", "Path", FilePath)
      Catch ex As Exception
         MsgBox("Set Last File Opened Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
      End Try
   End Sub


   ''' <summary>
   ''' Gives an empty string both when no path was ever saved and when reading fails, so callers
   ''' cannot tell the two apart.
   ''' </summary>
   Public Function GetLastFileOpened() As String
      Try
         Return GetSetting(ApplicationVersion, "Last File Opened", "Path", "")
      Catch ex As Exception
         MsgBox("Get Last File Opened  Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
         Return ""
      End Try
   End Function


   ''' <summary>
   ''' Kept in its own section, so it never overwrites the path saved by SetLastFileOpened.
   ''' </summary>
   Public Sub SetLastBatchFileOpened(ByVal FilePath As String)
      Try
         SaveSetting(ApplicationVersion, "Last Batch File Opened", "Path", FilePath)
      Catch ex As Exception
         MsgBox("Set Last Batch File Opened Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
      End Try
   End Sub


   Public Function GetLastBatchFileOpened() As String
      Try
         Return GetSetting(ApplicationVersion, "Last Batch File Opened", "Path", "")
      Catch ex As Exception
         MsgBox("Get Last Batch File Opened  Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
         Return ""
      End Try
   End Function


   ''' <summary>
   ''' The flag is stored as the text "T" or "F" rather than as a Boolean.
   ''' </summary>
   Public Sub SetRegionOptionTipNoDisplay(ByVal NoDisplay As Boolean)
      Dim TrueFalse As String
      If NoDisplay Then
         TrueFalse = "T"
      Else
         TrueFalse = "F"
      End If
      Try
         SaveSetting(ApplicationVersion, "Region Option Tip", "No Display", TrueFalse)
      Catch ex As Exception
         MsgBox("Set Region Option Tip  Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
      End Try
   End Sub
   ''' <summary>
   ''' Only an exact "T" reads as True. A missing entry (default "F"), any other text or a read
   ''' failure all give False.
   ''' </summary>
   Public Function GetRegionOptionTipNoDispLay() As Boolean
      Try
         Dim result As String = GetSetting(ApplicationVersion, "Region Option Tip", "No Display", "F")
         If result = "T" Then
            Return True
         Else
            Return False
         End If
      Catch ex As Exception
         MsgBox("Get Region Option Tip Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
         Return False
      End Try
   End Function

   ''' <summary>
   ''' Uses the same T/F scheme as the region tip, under its own section, so the two flags are
   ''' independent.
   ''' </summary>
   Public Sub SetReportTipNoDisplay(ByVal NoDisplay As Boolean)
      Dim TrueFalse As String
      If NoDisplay Then
         TrueFalse = "T"
      Else
         TrueFalse = "F"
      End If
      Try
         SaveSetting(ApplicationVersion, "Report Tip", "No Display", TrueFalse)
      Catch ex As Exception
         MsgBox("Set Report Tip  Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
      End Try
   End Sub
   Public Function GetReportTipNoDisplay() As Boolean
      Try
         Dim result As String = GetSetting(ApplicationVersion, "Report Tip", "No Display", "F")
         If result = "T" Then
            Return True
         Else
            Return False
         End If
      Catch ex As Exception
         MsgBox("Get Report Tip Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
         Return False
      End Try
   End Function


   Public Sub SetDataFolder(ByVal ThePath As String)
      Try
         SaveSetting(ApplicationVersion, "Data", "Folder", ThePath)
      Catch ex As Exception
         MsgBox("Set Data Folder  Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
      End Try
   End Sub


   ''' <summary>
   ''' An unset folder or a failed read gives an empty string.
   ''' </summary>
   Public Function GetDataFolder() As String
      Try
         Return GetSetting(ApplicationVersion, "Data", "Folder", "")
      Catch ex As Exception
         MsgBox("Get Data Folder Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
         Return ""
      End Try
   End Function


   ''' <summary>
   ''' A general store for named options, all in the shared "Options" section. Values are strings
   ''' only, so callers convert numbers or flags themselves. Two callers that use one name share one
   ''' entry.
   ''' </summary>
   Public Sub SetValue(ByVal ValueName As String, ByVal TheValue As String)
      Try
         SaveSetting(ApplicationVersion, "Options", ValueName, TheValue)
      Catch ex As Exception
         MsgBox("Set Value  Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
      End Try
   End Sub


   ''' <summary>
   ''' An absent name gives an empty string, the same as a stored empty value or a failed read.
   ''' </summary>
   Public Function GetValue(ByVal ValueName As String) As String
      Try
         Return GetSetting(ApplicationVersion, "Options", ValueName, "")
      Catch ex As Exception
         MsgBox("Get Value Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
         Return ""
      End Try
   End Function


   ''' <summary>
   ''' One entry per add-on name in the "Addons" section; saving again under the same name replaces
   ''' the path.
   ''' </summary>
   Public Sub SetAddonPath(ByVal AddonName As String, ByVal FilePath As String)
      Try
         SaveSetting(ApplicationVersion, "Addons", AddonName, FilePath)
      Catch ex As Exception
         MsgBox("Set Add-on Path Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
      End Try
   End Sub


   ''' <summary>
   ''' Gives an empty string when that add-on has no saved path or the read fails.
   ''' </summary>
   Public Function GetAddonPath(ByVal AddonName As String) As String
      Try
         Return GetSetting(ApplicationVersion, "Addons", AddonName, "")
      Catch ex As Exception
         MsgBox("Get Add-on Path  Error Caused by: " & ex.Message, MsgBoxStyle.Critical, ApplicationVersion)
         Return ""
      End Try
   End Function


End Module
