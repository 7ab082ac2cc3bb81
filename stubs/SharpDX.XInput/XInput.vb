' Stand-in for the XInput gamepad API (SharpDX.XInput), which NuGet does not serve here.
' A gamepad is a device: this stand-in holds only what the screensaver calls and never sees
' a pad, so IsConnected is False and GetState returns a state at rest.

Public Enum UserIndex
    One = 0
    Two = 1
    Three = 2
    Four = 3
    Any = 255
End Enum

Public Structure Gamepad
    Public Const LeftThumbDeadZone As Short = 7849
    Public Const RightThumbDeadZone As Short = 8689
    Public Const TriggerThreshold As Byte = 30

    Public LeftTrigger As Byte
    Public RightTrigger As Byte
    Public LeftThumbX As Short
    Public LeftThumbY As Short
    Public RightThumbX As Short
    Public RightThumbY As Short

    Public Overrides Function ToString() As String
        Return String.Format("LeftTrigger: {0}, RightTrigger: {1}, LeftThumbX: {2}, LeftThumbY: {3}, RightThumbX: {4}, RightThumbY: {5}",
                             LeftTrigger, RightTrigger, LeftThumbX, LeftThumbY, RightThumbX, RightThumbY)
    End Function
End Structure

Public Structure State
    Public Gamepad As Gamepad
End Structure

Public Class Controller
    Public Sub New(userIndex As UserIndex)
    End Sub

    Public ReadOnly Property IsConnected As Boolean
        Get
            Return False
        End Get
    End Property

    Public Function GetState() As State
        Return New State()
    End Function
End Class
