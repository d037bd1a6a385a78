''' <summary>
''' Runs a SplashScreen form as the main window until it closes.
''' </summary>
Module Program
    Sub Main()
        Application.Run(New SplashScreen())
    End Sub
End Module
