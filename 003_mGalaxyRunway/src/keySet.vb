' Pairs a WPF text box with a keyboard key.
Namespace mGalaxy_Runway
    Public Class keySet
        Public item As System.Windows.Controls.TextBox
        Public code As System.Windows.Input.Key
    End Class
End Namespace
