''' <summary>
''' The version shown where the program is not a ClickOnce install.
''' </summary>
Module AppVers
    Public Function Get_Short_App_Vers() As String
        With My.Application.Info.Version
            Return .Major & "." & .Minor & "." & .Build
        End With
    End Function
End Module
