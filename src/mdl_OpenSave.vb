''' <summary>
''' Shows a fixed error message box when opening a text file fails.
''' </summary>
Module mdl_OpenSave
    Public Sub OpenError()
        MessageBox.Show("There is a problem opening the text file")
    End Sub
End Module
