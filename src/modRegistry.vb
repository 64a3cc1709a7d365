Imports Microsoft.Win32

Partial Module modRegistry

    '20Dec2010, Added to set and get the Web Update Options
    '11FEb2011, Added Open Last Notebook at startup
    Enum SettingsField
        ''' <summary>
        ''' GetValue reads the value named by the member's ToString, so renaming a member changes
        ''' which registry value is read.
        ''' </summary>
        UpdateDate
        UpdateRate
        ''' <summary>
        ''' Registry value names are case-insensitive, so this still matches the "UpdateFileName1"
        ''' written by SaveWebUpdateSettings.
        ''' </summary>
        UpdateFilename1
        UpdateFileNameN
        UpdateURL1
        UpdateURLN
        OpenLastNB
        sUserName
        sCompany
        sAddress
        sCity
        sState
        sZip
        sCountry
        sHomeTel
        sMobileTel
        sAddedCode
        sTelZip
        sEMailAddr
    End Enum

    '2Mar2010
    'Default Load Values

    Public Sub SetDefaults()
        'Default Regisry values 2Mar2010

    End Sub

    '5Mar2010
    'This code is from http://vb.net-informations.com/communications/vb-net-registry.htm
    'Set the Registry Key and Subkeys for the application
    Private regKey As RegistryKey
    Private regKeyValue As String

    Private _keyValue As String

    ''' <summary>
    ''' Assign RegistryValueName before setting KeyValue, since the setter writes under that name.
    ''' </summary>
    Public Property KeyValue() As String
        Get
            Return _keyValue
        End Get
        Set(ByVal value As String)
            _keyValue = value
            SetValue(RegistryValueName, value)
        End Set
    End Property

    'Store the value name for each Key
    Private _registryValueName As String

    ''' <summary>
    ''' Holds the value name that KeyValue writes under until reassigned.
    ''' </summary>
    Public Property RegistryValueName() As String
        Get
            Return _registryValueName
        End Get
        Set(ByVal value As String)
            _registryValueName = value
        End Set
    End Property

    'The following code configures the Registry entries depending
    'on values in the Settings form
    Public Sub SaveSettingsRegistry()

        '13Sept2009, A need this statement if the All Registry records are created and deleted in use
        'If Not Registry Values are set, then create these values.

        '6JUN2012, Corrected order of Registry values to agree with those on the Settings form

        'First OpenLastNB
        'This is Default, not read from the registry

        'Now get the User data record
        'sUserName
        SetValue("sUserName", frmSettings.tbxUser.Text)

        'sCompany
        SetValue("sCompany", frmSettings.tbxCompany.Text)

        'sAddress
        SetValue("sAddress", frmSettings.tbxAddress.Text)

        'sCity
        SetValue("sCity", frmSettings.tbxCity.Text)

        'sState
        SetValue("sState", frmSettings.tbxState.Text)

        'sZip
        SetValue("sZip", frmSettings.tbxZip.Text)

        'sCountry
        SetValue("sCountry", frmSettings.tbxCountry.Text)

        'sHomeTel
        SetValue("sHomeTel", frmSettings.tbxTelNo.Text)  'frmSettings saves this into the Mobile Field only

        'sAddedCode
        SetValue("sAddedCode", frmSettings.cmbxAddedDigit.Text)

        'sEMailAddr 5OCt2011, Added to permit postage of problem reports and files to the developer.
        SetValue("sEMailAddr", frmSettings.tbxEmailAddr.Text)

    End Sub

    'Delete Registry data when it is not used.
    Public Sub DeleteSettingsRegistry()
        'Create a list of the elements
        'Set a dim as a list here
        Dim settingsKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("software\AcctAnalyzer")
        Dim allSettings = settingsKey.GetValueNames()
        settingsKey.Close()

        'see example at http://stackoverflow.com/questions/1280824/programatically-get-list-of-registry-oldValue-names
        ' CreateSubKey opens the key writable, which DeleteValue needs, while OpenSubKey above
        ' opens it read-only. If the key is absent, that OpenSubKey returns Nothing and
        ' GetValueNames throws before the loop.
        Dim appKey As RegistryKey = Registry.CurrentUser.CreateSubKey("software\AcctAnalyzer")
        For Each dName As String In allSettings
            appKey.DeleteValue(dName)
        Next
        appKey.Close()
    End Sub

    'The following code configures the Registry entries depending
    'on values in the Settings form
    Public Sub SaveWebUpdateSettings()

        'First save the Update record
        SetValue("UpdateDate", frmUpdateWeb.tbxUpdateDate.Text)
        SetValue("UpdateRate", frmUpdateWeb.cmbxUpdateInterval.Text)

        'Then save the Update File Paths (These must be yet decided and set on the Update Web form.)
        SetValue("UpdateFileName1", frmUpdateWeb.tbxRBabook2Open.Text)
        SetValue("UpdateURL1", frmUpdateWeb.tbxRBabook2Open.Text)

    End Sub

    '----------------------------------------------------------------------------------

    Public Function GetAllSettingNames() As List(Of String)
        ' Create a list to store the setting's names
        Dim ListOfSetting = New List(Of String)()

        ' Get the setting's names 
        Call GetAllSettingsNames(ListOfSetting, "software\AcctAnalyzer")

        ' Value names directly under HKEY_CURRENT_USER\software\AcctAnalyzer; empty when that key
        ' is absent.
        Return ListOfSetting
    End Function

    ''' <summary>
    ''' Always returns the single entry "AcctAnalyzer".
    ''' </summary>
    Public Function GetAllSettingsPaths() As List(Of String)
        'Create a list of the Setting Paths elements of the environment
        Dim ListOfPaths = New List(Of String)()
        ListOfPaths.Add("AcctAnalyzer")
        Return ListOfPaths
    End Function

    '''<summary>
    ''' Adds the value names of a settings sub key to a list
    '''</summary>
    ''' <param name="listOfSettingsNames">a list that will store all settings names</param>
    ''' <param name="pathSubKey">the Setting path of the sub node to scan</param>
    Private Sub GetAllSettingsNames(ByVal listOfSettingsNames As List(Of String), ByVal pathSubKey As String)

        ' Get the sub key to look into
        Dim regSubKey = Registry.CurrentUser.OpenSubKey(pathSubKey)

        If regSubKey Is Nothing Then
            ' If you arrive here withough any subkeys, it means 
            ' that you reach an end
            Return
        End If

        ' GetValueNames lists values, not subkeys, so only this key's own value names are added.
        Dim allSettingsNames = regSubKey.GetValueNames()
        ' Concatenate this sub key's Settings names with the parent's names
        listOfSettingsNames.AddRange(allSettingsNames)
        regSubKey.Close()

        ' Start looking for sub-sub keys
        For Each valueName As String In allSettingsNames

            If valueName.IndexOf(Chr(92)) <> -1 Then

            End If

        Next

    End Sub

    ''' <summary>
    ''' Returns Nothing when the value is absent; the Object result becomes a String by late-bound
    ''' conversion.
    ''' </summary>
    Public Function GetValue(ByVal SettingsKey As SettingsField) As String
        'create a value name and insert/associate value data
        Return regKey.GetValue(SettingsKey.ToString())
    End Function

End Module
