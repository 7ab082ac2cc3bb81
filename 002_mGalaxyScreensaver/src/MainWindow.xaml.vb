' Runs a screensaver that launches an emulator on each game in a configured list in turn. Between
' games it shows a screen with snapshots of the game just played and the next one, and it exits on
' any user input. Loading reads three XML files, picks a monitor, builds the active systems and
' the game list, then starts the first game. After that, one-shot DispatcherTimers drive the
' cycle: appQuit, then displayStart, then displayQuit, which launches the next game or shuts down
' after the last. A 200 ms poll compares the last-input tick and a normalized gamepad state with
' stored baselines, while myProcess and alreadyExited carry the running emulator between the
' launch, exit and quit methods.
Imports System.Runtime.InteropServices
Imports System.Windows
Imports System.Windows.Shapes
Imports System.Windows.Threading
Imports System.Xml
Imports System.Xaml
Imports System.Threading
Imports SharpDX.XInput
Imports System.Text.RegularExpressions
Imports System.Windows.Media.Animation
Imports Microsoft.Win32

Public Class MainWindow
    ''' <summary>
    ''' Fills the structure with the tick of the last keyboard or mouse input; callers only compare
    ''' it with a stored baseline, so its absolute value never matters.
    ''' </summary>
    <DllImport("User32.dll")> _
    Private Shared Function GetLastInputInfo(ByRef plii As LASTINPUTINFO) As Boolean
    End Function

    ' XInput Vars
    Private controllers As Controller()
    ''' <summary>
    ''' Starts as a controller for any user index; joystickInit replaces it with the first connected
    ''' pad of the four, if one is found.
    ''' </summary>
    Private padController As New Controller(UserIndex.Any)
    ''' <summary>
    ''' Baseline that eventInterrupt compares against; it is set once at load from lastPadAction, so
    ''' it is already dead-zoned.
    ''' </summary>
    Private initPadState As State

    ' Base vars
    Private initState As UInt32
    ''' <summary>
    ''' Set by ProcessExited and cleared right after each Start, so quitPid leaves a process alone
    ''' once it has ended by itself.
    ''' </summary>
    Private alreadyExited As Boolean
    ''' <summary>
    ''' All configuration files are resolved under the executable's folder plus "Data\".
    ''' </summary>
    Private writingPath As String = System.AppDomain.CurrentDomain.BaseDirectory & "Data\"

    Private settingsXmlDoc As New XmlDocument()
    Private systemsXmlDoc As New XmlDocument()
    Private screensaverXmlDoc As New XmlDocument()
    Private myProcess As Process
    ''' <summary>
    ''' eventTimer repeats, while the other four timers act as one-shots because each handler stops
    ''' its own timer before doing its work.
    ''' </summary>
    Private eventTimer As New DispatcherTimer()
    Private appQuitTimer As New DispatcherTimer()
    Private displayQuitTimer As New DispatcherTimer()
    Private revealScreenTimer As New DispatcherTimer()
    Private hideScreenTimer As New DispatcherTimer()

    ''' <summary>
    ''' Defaults hold until setScreen overwrites them, and the display-change handler reapplies
    ''' whatever values are stored here.
    ''' </summary>
    Private monitorTop As Integer = 0
    Private monitorLeft As Integer = 0
    Private monitorWidth As Integer = 320
    Private monitorHeight As Integer = 240

    Public Shared Event DisplaySettingsChanged As EventHandler

    ''' <summary>
    ''' Keyed by each system's guid attribute, so Add throws on a duplicate guid; systemIndex holds
    ''' the same objects in document order.
    ''' </summary>
    Private systemDB As New Dictionary(Of String, Systems)
    Private systemIndex As New List(Of Systems)

    Private gameList As New List(Of Games)
    
    Private workingDir As String
    Private emuName As String
    Private cmdHidden As String
    Private snapDir As String
    Private romDir As String
    Private emuCmd As String

    ''' <summary>
    ''' Milliseconds an emulator runs before appQuit closes it.
    ''' </summary>
    Private switchTime As Integer
    Private audioLevel As Integer
    Private audioMute As Boolean

    ''' <summary>
    ''' dataLength is the last valid index of gameList, and posPointer is the game currently
    ''' playing.
    ''' </summary>
    Private dataLength As Integer
    Private posPointer As Integer

    ''' <summary>
    ''' Sequential layout keeps the managed fields in the native order, and cbSize must hold the
    ''' structure's size before the call.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure LASTINPUTINFO
        Public cbSize As UInt32
        Public dwTime As UInt32
    End Structure

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Only eventTimer starts here; the other timers start in appStart and displayStart once
    ''' loading has launched the first game.
    ''' </summary>
    Private Sub MainWindow_Loaded(sender As Object, e As System.Windows.RoutedEventArgs) Handles MyBase.Loaded

        AddHandler SystemEvents.DisplaySettingsChanged, AddressOf SystemEvents_DisplaySettingsChanged

        'Events/Quit Timer Start
        AddHandler eventTimer.Tick, AddressOf eventInterrupt
        eventTimer.Interval = TimeSpan.FromMilliseconds(200)
        eventTimer.Start()

        AddHandler appQuitTimer.Tick, AddressOf appQuit
        AddHandler displayQuitTimer.Tick, AddressOf displayQuit
        displayQuitTimer.Interval = TimeSpan.FromMilliseconds(10000)

        AddHandler revealScreenTimer.Tick, AddressOf revealScreen
        revealScreenTimer.Interval = TimeSpan.FromMilliseconds(1000)

        AddHandler hideScreenTimer.Tick, AddressOf hideScreen
        hideScreenTimer.Interval = TimeSpan.FromMilliseconds(9000)

        ' Baselines are taken before loadSettings because it launches the first game, and
        ' joystickInit must pick the pad before lastPadAction reads it.
        initState = lastAction()
        joystickInit()
        initPadState = lastPadAction()
        loadSettings()

    End Sub

    Public Sub joystickInit()

        ' Scans users One to Four in order and keeps the first connected pad; if none is
        ' connected, padController stays on UserIndex.Any.
        controllers = {New Controller(UserIndex.One), New Controller(UserIndex.Two), New Controller(UserIndex.Three), New Controller(UserIndex.Four)}
        For Each selectController In controllers
            If selectController.IsConnected Then
                padController = selectController
                initPadState = padController.GetState()
                Exit For
            End If
        Next selectController

    End Sub

    Public Sub loadSettings()

        ' All three files must exist or the application shuts down before anything is shown; the
        ' non-short-circuit And always checks all three paths.
        If System.IO.File.Exists(writingPath & "Settings.xml") And System.IO.File.Exists(writingPath & "UserSystems\UserSystems.xml") And System.IO.File.Exists(writingPath & "Screensaver\Screensaver.xml") Then
            settingsXmlDoc.Load(writingPath & "Settings.xml")
            systemsXmlDoc.Load(writingPath & "UserSystems\UserSystems.xml")
            screensaverXmlDoc.Load(writingPath & "Screensaver\Screensaver.xml")
            setScreen()
        Else
            Application.Current.Shutdown()
        End If

    End Sub

    ''' <summary>
    ''' Keeps the bounds of the screen whose trimmed device name equals Settings/Display, and the
    ''' last match wins. With no match it uses the primary screen and writes that name into the
    ''' in-memory settings document. The window is then sized to the chosen bounds before loadData
    ''' runs.
    ''' </summary>
    Public Sub setScreen()
        Dim screenTrue As Boolean
        Dim screenName As String = settingsXmlDoc.SelectSingleNode("Settings/Display").InnerText
        For Each displayScreen As System.Windows.Forms.Screen In System.Windows.Forms.Screen.AllScreens
            If cleanDisplayName(displayScreen.DeviceName) = screenName Then
                monitorHeight = displayScreen.Bounds.Height
                monitorWidth = displayScreen.Bounds.Width
                monitorLeft = displayScreen.Bounds.Left
                monitorTop = displayScreen.Bounds.Top
                screenTrue = True
            End If
        Next displayScreen
        If Not screenTrue Then
            monitorHeight = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
            monitorWidth = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
            monitorLeft = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Left
            monitorTop = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Top
            settingsXmlDoc.SelectSingleNode("Settings/Display").InnerText = cleanDisplayName(System.Windows.Forms.Screen.PrimaryScreen.DeviceName)
        End If
        Me.Left = monitorLeft
        Me.Top = monitorTop
        Me.Width = monitorWidth
        Me.Height = monitorHeight
        loadData()
    End Sub

    ''' <summary>
    ''' Keeps the text before the first null character, so a name like "X" followed by padding nulls
    ''' becomes "X"; a name without nulls is returned whole.
    ''' </summary>
    Private Function cleanDisplayName(s As String) As String
        Dim splitDisplay As String() = s.Split(vbNullChar)
        Return (splitDisplay(0))
    End Function

    ''' <summary>
    ''' Restores the stored bounds rather than looking up the screens again.
    ''' </summary>
    Private Sub SystemEvents_DisplaySettingsChanged(sender As Object, e As EventArgs)
        Me.Left = monitorLeft
        Me.Top = monitorTop
        Me.Width = monitorWidth
        Me.Height = monitorHeight
    End Sub

    Public Sub loadData()

        ' Maps the selected index to a switch time. 0 gives Integer.MaxValue ms, 1 gives 30 s, and
        ' n from 2 to 10 gives n−1 minutes (3 gives 120000). Any other value, negatives included,
        ' gives 10 minutes.
        Select Case Integer.Parse(settingsXmlDoc.SelectSingleNode("Settings/ScreenSaver/Switch/@selected").InnerText)
            Case 0
                switchTime = Integer.MaxValue
            Case 1
                switchTime = 30000
            Case 2
                switchTime = 60000
            Case 3
                switchTime = 120000
            Case 4
                switchTime = 180000
            Case 5
                switchTime = 240000
            Case 6
                switchTime = 300000
            Case 7
                switchTime = 360000
            Case 8
                switchTime = 420000
            Case 9
                switchTime = 480000
            Case 10
                switchTime = 540000
            Case Else
                switchTime = 600000
        End Select

        audioMute = Boolean.Parse(settingsXmlDoc.SelectSingleNode("Settings/ScreenSaver/MuteAudio").InnerText)

        Dim rootSystem As XmlElement = systemsXmlDoc.DocumentElement
        Dim systemNodes As XmlNodeList = rootSystem.SelectNodes("System")

        ' A system is loaded only when Active and Screensaver are both exactly "True". If such a
        ' system has a missing executable or ROM folder, or no Cmd matching the selected id, the
        ' whole application shuts down.
        For Each xn As XmlNode In systemNodes
            If xn.SelectSingleNode("Active").InnerText = "True" And xn.SelectSingleNode("Screensaver").InnerText = "True" Then
                Dim appPath As String = xn.SelectSingleNode("AppPath").InnerText
                ' Empty paths are skipped because GetFullPath rejects an empty string; relative
                ' paths resolve against the current directory.
                If Not appPath = "" Then appPath = IO.Path.GetFullPath(appPath)
                Dim romPath As String = xn.SelectSingleNode("RomPath").InnerText
                If Not romPath = "" Then romPath = IO.Path.GetFullPath(romPath)
                Dim snapPath As String = xn.SelectSingleNode("SnapPath").InnerText
                If Not snapPath = "" Then snapPath = IO.Path.GetFullPath(snapPath)

                If System.IO.File.Exists(appPath) And System.IO.Directory.Exists(romPath) Then
                    Dim emuSelectNode As String = xn.SelectSingleNode("Emu").Attributes("selected").Value
                    ' The selected value is spliced into the XPath predicate, so selected="2"
                    ' gives Emu/Cmd[@id=2].
                    Dim emuCmdNode As XmlNode = xn.SelectSingleNode("Emu/Cmd[@id=" & emuSelectNode & "]")
                    If Not (emuCmdNode Is Nothing) Then
                        'load system
                        systemDB.Add(xn.Attributes("guid").Value, New Systems() With {._guid = xn.Attributes("guid").Value, ._type = xn.Attributes("type").Value, ._name = xn.SelectSingleNode("Name").InnerText, ._nameTGDB = xn.SelectSingleNode("Name").Attributes("tgdb").Value, ._nameGB = xn.SelectSingleNode("Name").Attributes("gb").Value, ._username = xn.SelectSingleNode("UserName").InnerText, ._apppath = appPath, ._rompath = romPath, ._snappath = snapPath, ._vidpath = "", ._coverpath = "", ._emuIDName = emuCmdNode.Attributes("name").Value, ._emuHidden = emuCmdNode.Attributes("hidden").Value, ._emuValue = emuCmdNode.Attributes("value").Value, ._extensions = xn.SelectSingleNode("Extensions").InnerText, ._script = xn.SelectSingleNode("Script").InnerText, ._database = xn.SelectSingleNode("Database").InnerText, ._screensaver = xn.SelectSingleNode("Screensaver").InnerText})
                        systemIndex.Add(systemDB(xn.Attributes("guid").Value))
                    Else
                        ' Shutdown does not end this method, so Exit Sub is what stops further
                        ' loading and the first launch.
                        Application.Current.Shutdown()
                        Exit Sub
                    End If
                Else
                    Application.Current.Shutdown()
                    Exit Sub
                End If
            End If
        Next

        'open Screensaver xml
        Dim screenSelect As String = screensaverXmlDoc.SelectSingleNode("Screensaver/Settings/System").InnerText
        ' Volume on a 0–1000 scale that appStart maps onto each command's own range.
        audioLevel = Integer.Parse(screensaverXmlDoc.SelectSingleNode("Screensaver/Settings/Emuvolume").InnerText)

        Dim rootList As XmlElement = screensaverXmlDoc.DocumentElement
        Dim listNodes As XmlNodeList = rootList.SelectNodes("List/Game")

        For Each xn As XmlNode In listNodes
            ' Every Game element must carry Description, Filename and Extension attributes, or
            ' reading Value on a missing attribute fails.
            gameList.Add(New Games() With {.description = xn.Attributes("Description").Value, .filename = xn.Attributes("Filename").Value, .extension = xn.Attributes("Extension").Value})
        Next

        ' no games to screensave so shutdown.
        If gameList.Count = 0 Then
            Application.Current.Shutdown()
            Exit Sub
        End If

        Dim thisSys As New Systems

        ' The configured screensaver system is a guid, and it must be among the systems loaded
        ' above.
        If systemDB.ContainsKey(screenSelect) Then
            thisSys = systemDB(screenSelect)
        Else
            ' we need a system to screensave so shutdown.
            Application.Current.Shutdown()
            Exit Sub
        End If

        ' assign system vars
        workingDir = IO.Path.GetDirectoryName(thisSys._apppath)
        ' The emulator is started by file name, with its own folder as the working directory.
        emuName = IO.Path.GetFileName(thisSys._apppath)
        cmdHidden = thisSys._emuHidden
        snapDir = thisSys._snappath
        romDir = thisSys._rompath
        emuCmd = thisSys._emuValue
        appQuitTimer.Interval = TimeSpan.FromMilliseconds(switchTime)

        ' assign screensaver vars
        dataLength = gameList.Count - 1
        posPointer = 0

        ' fill out labels etc.
        Label1.Content = thisSys._username & " (" & thisSys._name & ")"

        appStart(posPointer)

    End Sub

    ''' <summary>
    ''' Builds the argument string from the emulator's command template for gameList(pos), starts
    ''' the process and arms appQuitTimer.
    ''' </summary>
    Public Sub appStart(pos As Integer)
        Dim initCmd As String = emuCmd
        ' Matches "%volume(a,b)" with each bound 1–4 characters long. The volume is converted from
        ' 0–1000 into a..b: with "%volume(0,100)" and audioLevel 500 it becomes 50, and when muted
        ' the value 0 yields a.
        Dim s As MatchCollection = Regex.Matches(initCmd, "%volume\(.{1,4},.{1,4}\)")
        Dim audioScale As Integer
        For Each m As Match In s
            For Each c As Capture In m.Captures
                Dim rangeMatch As Match = Regex.Match(c.Value, "\((.{1,4},.{1,4})\)")
                If rangeMatch.Success Then
                    Dim results = rangeMatch.Groups(1).Value
                    Dim ab As Array = results.Split(New Char() {","})
                    If audioMute Then
                        audioScale = Me.RangeConvert(0, 1000, ab(0), ab(1), 0)
                    Else
                        audioScale = Me.RangeConvert(0, 1000, ab(0), ab(1), audioLevel)
                    End If
                    ' Replace swaps every occurrence of this exact placeholder text at once.
                    initCmd = initCmd.Replace(m.Value, audioScale)
                End If
            Next
        Next

        ' Placeholders are replaced in this order: %path with the ROM folder, %file with the
        ' game's file name, %ext with its extension.
        initCmd = initCmd.Replace("%path", romDir)
        initCmd = initCmd.Replace("%file", gameList(pos).filename)
        initCmd = initCmd.Replace("%ext", gameList(pos).extension)

        ' Each launch creates a new Process, and raising events lets ProcessExited mark it as
        ' ended.
        myProcess = New Process()
        myProcess.EnableRaisingEvents = True
        AddHandler myProcess.Exited, AddressOf ProcessExited
        myProcess.StartInfo.FileName = emuName
        myProcess.StartInfo.WorkingDirectory = workingDir

        If Boolean.Parse(cmdHidden) Then
            myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        End If

        myProcess.StartInfo.Arguments = initCmd
        myProcess.Start()
        alreadyExited = False

        ' Blocks the UI thread for 2 s, then retakes the input baseline, so input made during
        ' startup becomes part of the new baseline.
        Thread.Sleep(2000)

        initState = lastAction()
        appQuitTimer.Start()
    End Sub

    ''' <summary>
    ''' Takes Object arguments, so the string bounds from Split are converted at run time. The value
    ''' is scaled by newRange/origRange as a Decimal, truncated to Integer and offset by newStart:
    ''' (0,1000,10,20,333) gives 0.01×333=3.33→3, plus 10 = 13.
    ''' </summary>
    Private Function RangeConvert(origStart As Object, origEnd As Object, newStart As Object, newEnd As Object, value As Object) As Object
        Dim origRange As Decimal = origEnd - origStart
        Dim newRange As Decimal = newEnd - newStart
        Dim n As Decimal = newRange / origRange
        Dim converted As Integer = value * n
        converted = converted + newStart
        Return (converted)
    End Function


    ''' <summary>
    ''' Fires once after switchTime, ends the emulator and shows the between-games screen for the
    ''' game just played.
    ''' </summary>
    Public Sub appQuit()
        appQuitTimer.Stop()
        quitPid()
        displayStart(posPointer)
    End Sub

    ''' <summary>
    ''' Shows the game at pos as the previous title and pos+1 as the next. The mask fades out at 1 s
    ''' and fades back in at 9 s, each fade taking 1 s, and displayQuit runs at 10 s once the screen
    ''' is covered again.
    ''' </summary>
    Public Sub displayStart(pos As Integer)
        PrevGameTB.Text = gameList(pos).description
        ' The snapshot is expected at snapDir\filename.png; if it is missing, loadImage falls back
        ' to a placeholder.
        Image1.Source = loadImage(snapDir & "\" & gameList(pos).filename & ".png")
        ' The last game has no successor, so the next-game text and image are cleared.
        If pos < dataLength Then
            NextGameTB.Text = gameList(pos + 1).description
            Image2.Source = loadImage(snapDir & "\" & gameList(pos + 1).filename & ".png")
        Else
            NextGameTB.Text = ""
            Image2.Source = Nothing
        End If
        displayQuitTimer.Start()
        revealScreenTimer.Start()
        hideScreenTimer.Start()
    End Sub

    Public Sub displayQuit()
        displayQuitTimer.Stop()
        ' The list plays once: after index dataLength the application shuts down instead of
        ' wrapping to the start.
        If posPointer < dataLength Then
            posPointer += 1
            appStart(posPointer)
        Else
            Application.Current.Shutdown()
        End If
    End Sub


    Public Sub revealScreen()
        revealScreenTimer.Stop()

        ' Animating screenMask opacity from 1 to 0 uncovers the text and images beneath it.
        Dim fadeOutMask As New DoubleAnimation()
        fadeOutMask.From = 1.0
        fadeOutMask.To = 0.0
        fadeOutMask.Duration = New Duration(TimeSpan.FromSeconds(1))
        screenMask.BeginAnimation(Rectangle.OpacityProperty, fadeOutMask)
    End Sub

    Public Sub hideScreen()
        hideScreenTimer.Stop()

        ' Brings the mask back to full opacity so the next launch starts behind a covered screen.
        Dim fadeinMask As New DoubleAnimation()
        fadeinMask.From = 0.0
        fadeinMask.To = 1.0
        fadeinMask.Duration = New Duration(TimeSpan.FromSeconds(1))
        screenMask.BeginAnimation(Rectangle.OpacityProperty, fadeinMask)
    End Sub

    Public Function loadImage(path As String) As System.Windows.Media.Imaging.BitmapImage

        Dim load As New System.Windows.Media.Imaging.BitmapImage()
        load.BeginInit()
        ' A missing snapshot loads a placeholder from a path relative to the application.
        If My.Computer.FileSystem.FileExists(path) Then
            load.UriSource = New Uri(path)
        Else
            load.UriSource = New Uri("..\Resources\noscreen.png", UriKind.Relative)
        End If
        load.EndInit()

        Return load

    End Function

    Public Sub eventInterrupt()
        ' quit if mouse moves, key pressed or gamepad buttons pressed or controls moved from base positions
        If Not (initState = lastAction()) Or Not (initPadState.Gamepad.ToString() = lastPadAction().Gamepad.ToString()) Then
            quitPid()
            Me.Close()
        End If
    End Sub

    Public Function lastAction() As UInt32

        ' check to see if mouse move or key pressed
        Dim inputInfo As New LASTINPUTINFO()
        ' The API needs cbSize set to the marshalled size of the structure; the Boolean result is
        ' ignored.
        inputInfo.cbSize = CType(Marshal.SizeOf(inputInfo), UInt32)
        MainWindow.GetLastInputInfo(inputInfo)
        Return inputInfo.dwTime


    End Function

    Public Function lastPadAction() As State

        Dim padState As State
        ' With no pad connected, the default State is returned, so a disconnected pad keeps
        ' matching a baseline taken while it was absent.
        If padController.IsConnected Then
            padState = padController.GetState()
            ' Deadzone thumbsticks
            If padState.Gamepad.LeftThumbX < -Gamepad.LeftThumbDeadZone Then
                padState.Gamepad.LeftThumbX = Short.MinValue
            ElseIf padState.Gamepad.LeftThumbX > Gamepad.LeftThumbDeadZone Then
                padState.Gamepad.LeftThumbX = Short.MaxValue
            Else
                padState.Gamepad.LeftThumbX = 0
            End If
            If padState.Gamepad.LeftThumbY < -Gamepad.LeftThumbDeadZone Then
                padState.Gamepad.LeftThumbY = Short.MinValue
            ElseIf padState.Gamepad.LeftThumbY > Gamepad.LeftThumbDeadZone Then
                padState.Gamepad.LeftThumbY = Short.MaxValue
            Else
                padState.Gamepad.LeftThumbY = 0
            End If
            If padState.Gamepad.RightThumbX < -Gamepad.RightThumbDeadZone Then
                padState.Gamepad.RightThumbX = Short.MinValue
            ElseIf padState.Gamepad.RightThumbX > Gamepad.RightThumbDeadZone Then
                padState.Gamepad.RightThumbX = Short.MaxValue
            Else
                padState.Gamepad.RightThumbX = 0
            End If
            If padState.Gamepad.RightThumbY < -Gamepad.RightThumbDeadZone Then
                padState.Gamepad.RightThumbY = Short.MinValue
            ElseIf padState.Gamepad.RightThumbY > Gamepad.RightThumbDeadZone Then
                padState.Gamepad.RightThumbY = Short.MaxValue
            Else
                padState.Gamepad.RightThumbY = 0
            End If
            ' Deadzone triggers
            If (padState.Gamepad.LeftTrigger > Gamepad.TriggerThreshold) Then
                padState.Gamepad.LeftTrigger = 255
            Else
                padState.Gamepad.LeftTrigger = 0
            End If
            If (padState.Gamepad.RightTrigger > Gamepad.TriggerThreshold) Then
                padState.Gamepad.RightTrigger = 255
            Else
                padState.Gamepad.RightTrigger = 0
            End If
        End If
        Return padState

    End Function


    Public Sub quitPid()
        Try
            If Not (alreadyExited) Then
                If Not myProcess.HasExited Then
                    ' Asks the emulator to close its main window, waits up to one second, then
                    ' kills it if it is still running.
                    myProcess.CloseMainWindow()
                    myProcess.WaitForExit(1000)
                    If Not myProcess.HasExited Then
                        myProcess.Kill()
                    End If
                End If
                ' Releases the Process resources whether the process ended by itself or was closed
                ' here.
                myProcess.Close()
            End If
        Catch ex As System.InvalidOperationException

        End Try
    End Sub

    ''' <summary>
    ''' Raised because EnableRaisingEvents was set, and it only records that the emulator ended.
    ''' </summary>
    Private Sub ProcessExited(sender As Object, e As EventArgs)
        alreadyExited = True
    End Sub

End Class
