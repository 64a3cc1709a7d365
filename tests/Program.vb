''' <summary>
''' Opens the main window as the program makes it: the default instance that MyApplication makes the
''' main form, the one that every other form reads through frmMain.
''' </summary>
Friend Module Program

    Public Function OpenMain(Optional ByVal TheEdition As Editions = Editions.Full) As frmMain
        CloseAll()
        GetProductID()
        SetValue("Value2", "True")
        Dim main = Global.TAcctAnalyzer.My.MyProject.Forms.frmMain
        main.Show()
        Edition = TheEdition
        Return main
    End Function

    Public Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

End Module
