''' <summary>
''' Holds the license limits, one shared License_LicKey instance in LK, and the License record with
''' fields for product, serial, option value, password, expiry, trial runs, key and test outcome.
''' </summary>
Module License_Custom_Struct

    Public Const MaxKeyLength As Integer = 26
    Public Const MaxIDLength As Integer = 9
    ''' <summary>
    ''' 65535 is the largest value a UShort such as OptVal can hold.
    ''' </summary>
    Public Const MaxOptValue As UShort = 65535
    Public Const MaxTrialRuns As Integer = 15

    Public LK As License_LicKey = New License_LicKey()

    Public Structure License
        Public ProdID As Integer
        Public Serial As Integer
        Public OptVal As UShort
        Public PrivatePassword As String
        Public ExpiryDate As Date
        Public ExpiryDays As Integer
        Public HasExpiryDate As Boolean
        Public TrialRuns As Integer
        Public FileInfo As String
        Public CurrentKey As String
        Public TestResult As String
        Public ResultInfo As ResultsInfo
        Public CheckValues As Boolean
    End Structure

    Public Enum ResultsInfo As Integer
        None = 0
        Mismatch = 1
        All = 2
    End Enum

End Module
