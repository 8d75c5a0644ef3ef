''' <summary>
''' Opens a URL by passing it to explorer.exe through Shell, in a normal window with focus.
''' </summary>
Module LaunchIE

    Sub Launchweb(ByRef URL As String)
        Shell("explorer.exe " & URL, 1)

    End Sub

End Module
