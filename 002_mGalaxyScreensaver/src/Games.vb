''' <summary>
''' Plain record of one game: description, file name and extension.
''' </summary>
Public Class Games
    Public description As String
    Public filename As String
    Public extension As String
End Class
