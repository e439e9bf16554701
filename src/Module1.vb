''' <summary>
''' Main, the entry point, calls Run, which starts a message loop showing a new FormStart.
''' </summary>
Friend Class Module1
    Shared Sub Main()
        Run()
    End Sub

    Private Shared Sub Run()
        Application.Run(New FormStart())
    End Sub
End Class
