''' <summary>
''' Holds a module-level routine that takes a date picker control and the active date field's name.
''' </summary>
Module modDataEntryForm
    Public Sub DateTimePickerCal_Enter(ByVal CalGrid As DateTimePicker, ByVal activeDateField As String)


    End Sub

End Module
