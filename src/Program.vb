''' <summary>
''' The start: runs the form named by the first argument. Any other argument, or none, lists the
''' names and ends with exit code 1.
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        Dim name As String = If(args.Length > 0, args(0), "")
        Select Case name
            Case "background" : Application.Run(New frmDesktopBackground())
            Case "desktop" : Application.Run(New frmDesktopShortcuts())
            Case "favorites" : Application.Run(New frmFavoritesShortcuts())
            Case "startmenu" : Application.Run(New frmStartMenuShortcuts())
            Case Else
                Console.WriteLine("usage: CALRETIX background|desktop|favorites|startmenu")
                Return 1
        End Select
        Return 0
    End Function

End Module
