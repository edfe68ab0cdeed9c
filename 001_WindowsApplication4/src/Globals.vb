Module Globals
    ' The program's name and version, from which the splash builds its labels.
    Public program_name As String = "WindowsApplication4"
    Public reg_version As String = "1.0"

    ' Shows an error to the user.
    Public Sub errordisplay(ByVal message As String)
        MsgBox(message, MsgBoxStyle.Exclamation)
    End Sub
End Module
