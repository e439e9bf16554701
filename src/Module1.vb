Friend Class Module1
    ''' <summary>
    ''' Private and Shared, so only code inside Module1 can call it.
    ''' </summary>
    Private Shared Sub Run()

    End Sub
End Class
