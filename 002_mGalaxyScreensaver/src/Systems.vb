''' <summary>
''' Plain record of one system's settings, each held as a string: identifiers, names, application,
''' ROM, snap, video and cover paths, plus emulator, extension, script, database and screensaver
''' values.
''' </summary>
Public Class Systems
    Public _guid As String
    Public _type As String
    Public _name As String
    Public _nameTGDB As String
    Public _nameGB As String
    Public _username As String
    Public _apppath As String
    Public _rompath As String
    Public _snappath As String
    Public _vidpath As String
    Public _coverpath As String
    Public _emuIDName As String
    Public _emuHidden As String
    Public _emuValue As String
    Public _extensions As String
    Public _script As String
    Public _database As String
    Public _screensaver As String
End Class
