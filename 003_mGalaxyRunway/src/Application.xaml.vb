''' <summary>
''' Application class for this XAML app; no members are declared here.
''' </summary>
Class Application
End Class
