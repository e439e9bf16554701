''' <summary>
''' Checks that each listed control of a new FormStart sits directly in its expected parent; in each
''' string, the first name is the parent.
''' </summary>
Public Class FormStartTests
    <Fact>
    Public Sub EveryControlIsInItsLayout()
        Dim layouts = {
            "FormStart MainLayout",
            "MainLayout TitleLabel ContentLayout FooterLayout",
            "ContentLayout LogoPicture IconPicture OptionsLayout ChoicesLayout FirstButton SecondButton",
            "OptionsLayout OptionsLabel ScoreLabel TimeLabel",
            "ChoicesLayout QuestionLabel ChoiceOne ChoiceTwo HintLabel",
            "FooterLayout FooterLabel StatusLabel"}
        Using form As New FormStart()
            For Each layout In layouts
                Dim names = layout.Split(" "c)
                For Each name In names.Skip(1)
                    ' Searching all descendants also finds controls placed in the wrong layout, so
                    ' the parent check below can catch them.
                    Dim found = form.Controls.Find(name, True)
                    ' Fails if a name is missing or appears more than once.
                    Assert.Single(found)
                    Assert.Equal(names(0), found(0).Parent.Name)
                Next
            Next
        End Using
    End Sub
End Class
