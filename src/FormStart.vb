''' <summary>
''' Declares FormStart, holding a public Integer field, visitcode, and a private DateTime field,
''' timeDate.
''' </summary>
Public Class FormStart

    Public visitcode As Integer

    Dim timeDate As DateTime

End Class
