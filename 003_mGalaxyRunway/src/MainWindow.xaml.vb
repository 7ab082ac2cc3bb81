' Lets the user rebind a set of keys and keeps the bindings in "mg_keys.ini" under the user's
' application-data folder. Each TextBox in Grid2 gets a keySet entry in keyList, keyed by the
' box's name. On load the defaults from createdef are written if the file is missing; then
' loadKeys reads the file and fillTable shows each key's name. Pressing a key in a box rebinds
' that entry, and only the save button writes keyList back to disk.
Imports System.IO
Imports System.Collections.Generic
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input

Namespace mGalaxy_Runway
Public Class MainWindow
    Public writingPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\mGalaxy\"
    ''' <summary>
    ''' Box names must be unique, because Add throws on a repeated key; the names are also the keys
    ''' used in the ini file.
    ''' </summary>
    Public keyList As New Dictionary(Of String, keySet)

    Private Sub MainWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        If Not Directory.Exists(writingPath) Then
            Directory.CreateDirectory(writingPath)
        End If
        ' Every child of Grid2 is cast to TextBox, so the grid should hold only the binding boxes.
        For Each box As TextBox In Me.Grid2.Children
            keyList.Add(box.Name, New keySet() With {.item = box, .code = Key.None})
        Next
        If Not File.Exists(writingPath & "mg_keys.ini") Then
            createdef()
            writekeys()
        End If
        loadKeys()
        fillTable()
    End Sub

    Private Sub textbox_KeyDown(sender As Object, e As System.Windows.Input.KeyEventArgs) Handles keyCode1.PreviewKeyDown, keyCode2.PreviewKeyDown, keyCode3.PreviewKeyDown, keyCode4.PreviewKeyDown, keyCode5.PreviewKeyDown, keyCode6.PreviewKeyDown, keyCode7.PreviewKeyDown, keyCode8.PreviewKeyDown, keyCode9.PreviewKeyDown, keyCode10.PreviewKeyDown, keyCode11.PreviewKeyDown, keyCode12.PreviewKeyDown, keyCode13.PreviewKeyDown, keyCode14.PreviewKeyDown, keyCode15.PreviewKeyDown, keyCode16.PreviewKeyDown, keyCode17.PreviewKeyDown
        My.Computer.Audio.Play(My.Resources.Son4, AudioPlayMode.Background)
        ' The late-bound sender.name looks up the pressed box's entry and stores the raw WPF Key;
        ' Alt combinations arrive as Key.System.
        keyList(sender.name).code = e.Key
        keyList(sender.name).item.Text = keyList(sender.name).code.ToString()
    End Sub


    Public Sub createdef()
        ' Only the in-memory codes change here, so a reset reaches the file only after writekeys
        ' runs.
        keyList.Item("keyCode1").code = Key.D1
        keyList.Item("keyCode2").code = Key.D2
        keyList.Item("keyCode3").code = Key.Up
        keyList.Item("keyCode4").code = Key.Down
        keyList.Item("keyCode5").code = Key.Left
        keyList.Item("keyCode6").code = Key.Right
        keyList.Item("keyCode7").code = Key.LeftCtrl
        keyList.Item("keyCode8").code = Key.Space
        keyList.Item("keyCode9").code = Key.LeftShift
        keyList.Item("keyCode10").code = Key.Escape
        keyList.Item("keyCode11").code = Key.Tab
        keyList.Item("keyCode12").code = Key.Enter
        keyList.Item("keyCode13").code = Key.Oem7
        keyList.Item("keyCode14").code = Key.P
        keyList.Item("keyCode15").code = Key.D5
        keyList.Item("keyCode16").code = Key.System
        keyList.Item("keyCode17").code = Key.D6
    End Sub

    Public Sub writekeys()
        Dim ligne As String = ""
        Using writer As New StreamWriter(writingPath & "mg_keys.ini")
            For Each val As KeyValuePair(Of String, keySet) In keyList
                ' Concatenating the Key enum writes its integer value, so Key.D1 becomes
                ' "keyCode1=35" rather than the key's name.
                ligne = val.Value.item.Name & "=" & val.Value.code
                writer.WriteLine(ligne)
            Next
            writer.Close()
        End Using
    End Sub

    Public Sub loadKeys()
        Dim reader As New StreamReader(writingPath & "mg_keys.ini")
        Dim lines As New List(Of String)
        Dim line As String
        Do
            line = reader.ReadLine()
            ' Reading stops at the first blank line, so any later lines are ignored.
            If line = "" Or line Is Nothing Then
                Exit Do
            End If
            lines.Add(line)
        Loop
        reader.Close()
        For i = 0 To lines.Count - 1
            If lines(i).Contains("=") Then
                Dim result As Array = lines(i).Split("=")
                If keyList.ContainsKey(result(0)) Then
                    ' Names not found in keyList are skipped, and a non-numeric value after "="
                    ' makes CInt throw.
                    keyList(result(0)).code = CInt(result(1))
                End If
            End If
        Next
    End Sub
    Public Sub fillTable()
        For Each kv In keyList
            ' The Key's ToString gives its enum name, so 35 is shown as "D1".
            kv.Value.item.Text = kv.Value.code.ToString()
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As RoutedEventArgs) Handles Button1.Click
        createdef()
        fillTable()
    End Sub

    Private Sub Button2_Click(sender As Object, e As RoutedEventArgs) Handles Button2.Click
        My.Computer.Audio.Play(My.Resources.Son3, AudioPlayMode.Background)
        writekeys()
    End Sub

    Private Sub Button3_Click(sender As Object, e As RoutedEventArgs) Handles Button3.Click
        Application.Current.Shutdown()
    End Sub
End Class
End Namespace
