''' <summary>
''' Application class for the XAML app; this part declares no members.
''' </summary>
Class Application
End Class
