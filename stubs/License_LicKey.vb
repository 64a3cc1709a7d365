' Stand-in for the licence-key engine (License_LicKey), outside code that can't be had here. It has
' only the member that frmLicense_Register calls and always refuses: its result is never
' "KEY IS VALID" and its option value is 0, so the program stays in the Free edition.
Public Class License_LicKey

    Public Function CheckKey(ByVal Key As String, ByVal ProductID As Integer, ByVal Serial As Integer,
                             ByVal Password As String, ByRef OptionValue As UShort) As String
        OptionValue = 0
        Return "KEY IS NOT VALID"
    End Function

End Class
