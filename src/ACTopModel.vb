' Type of modGlobal.gActiveDoc. It belongs to the larger program that this one is part of, and nothing
' here creates one.
Namespace ACTopModel

    Public Class ACTopModel
    End Class

End Namespace
