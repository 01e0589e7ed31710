''' <summary>
''' Window that Intro opens once every patch file has been copied into place.
''' </summary>
Public Class CompletionForm

End Class
