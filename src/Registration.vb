''' <summary>
''' The program's own feature codes, as passed to the registration checks.
''' </summary>
Friend Class Registration
    Friend Enum RegistrationFeaturesEnum
        ' Scrolling text is counted under the same code as the slide show.
        ScrollingText = 1065
    End Enum
End Class
