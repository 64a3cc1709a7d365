' Item type of ABMList. It belongs to the larger program that this one is part of, and nothing here
' creates one.
Public Class ABM
End Class
