Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Partial Public Class LangResources

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Localize.LangResources", GetType(LangResources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Public Shared ReadOnly Property _10min() As String
            Get
                Return ResourceManager.GetString("10min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _15min() As String
            Get
                Return ResourceManager.GetString("15min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _1min() As String
            Get
                Return ResourceManager.GetString("1min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _2min() As String
            Get
                Return ResourceManager.GetString("2min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _30min() As String
            Get
                Return ResourceManager.GetString("30min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _30sec() As String
            Get
                Return ResourceManager.GetString("30sec", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _3min() As String
            Get
                Return ResourceManager.GetString("3min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _4min() As String
            Get
                Return ResourceManager.GetString("4min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _5min() As String
            Get
                Return ResourceManager.GetString("5min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _60min() As String
            Get
                Return ResourceManager.GetString("60min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _6min() As String
            Get
                Return ResourceManager.GetString("6min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _7min() As String
            Get
                Return ResourceManager.GetString("7min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _8min() As String
            Get
                Return ResourceManager.GetString("8min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _9min() As String
            Get
                Return ResourceManager.GetString("9min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _Default() As String
            Get
                Return ResourceManager.GetString("_Default", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _Interface() As String
            Get
                Return ResourceManager.GetString("_Interface", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property _Select() As String
            Get
                Return ResourceManager.GetString("_Select", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Actions() As String
            Get
                Return ResourceManager.GetString("Actions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AddRemoveFavo() As String
            Get
                Return ResourceManager.GetString("AddRemoveFavo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property All() As String
            Get
                Return ResourceManager.GetString("All", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Animate() As String
            Get
                Return ResourceManager.GetString("Animate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Application() As String
            Get
                Return ResourceManager.GetString("Application", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AreYouSure() As String
            Get
                Return ResourceManager.GetString("AreYouSure", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Art() As String
            Get
                Return ResourceManager.GetString("Art", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Arts() As String
            Get
                Return ResourceManager.GetString("Arts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ArtsUpdated() As String
            Get
                Return ResourceManager.GetString("ArtsUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Attention() As String
            Get
                Return ResourceManager.GetString("Attention", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Available() As String
            Get
                Return ResourceManager.GetString("Available", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AvailableGamesOnServer() As String
            Get
                Return ResourceManager.GetString("AvailableGamesOnServer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AvailableRomsOnly() As String
            Get
                Return ResourceManager.GetString("AvailableRomsOnly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AvailableSystems() As String
            Get
                Return ResourceManager.GetString("AvailableSystems", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property AvailableVariables() As String
            Get
                Return ResourceManager.GetString("AvailableVariables", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property BackExit() As String
            Get
                Return ResourceManager.GetString("BackExit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property BackToPrev() As String
            Get
                Return ResourceManager.GetString("BackToPrev", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Backup() As String
            Get
                Return ResourceManager.GetString("Backup", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property BrowseDown() As String
            Get
                Return ResourceManager.GetString("BrowseDown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property BrowseUP() As String
            Get
                Return ResourceManager.GetString("BrowseUP", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Buttons() As String
            Get
                Return ResourceManager.GetString("Buttons", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Cancel() As String
            Get
                Return ResourceManager.GetString("Cancel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Category() As String
            Get
                Return ResourceManager.GetString("Category", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CatverNotFound() As String
            Get
                Return ResourceManager.GetString("CatverNotFound", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Center() As String
            Get
                Return ResourceManager.GetString("Center", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ChildLockExplanation() As String
            Get
                Return ResourceManager.GetString("ChildLockExplanation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CleanUpNames() As String
            Get
                Return ResourceManager.GetString("CleanUpNames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Clear() As String
            Get
                Return ResourceManager.GetString("Clear", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ClearFilter() As String
            Get
                Return ResourceManager.GetString("ClearFilter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Clones() As String
            Get
                Return ResourceManager.GetString("Clones", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CollectingGameListFromServer() As String
            Get
                Return ResourceManager.GetString("CollectingGameListFromServer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Command() As String
            Get
                Return ResourceManager.GetString("Command", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CommandsPanel() As String
            Get
                Return ResourceManager.GetString("CommandsPanel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CommandsPanelInitMsg() As String
            Get
                Return ResourceManager.GetString("CommandsPanelInitMsg", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Confirmation() As String
            Get
                Return ResourceManager.GetString("Confirmation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ConnectionTimedOut() As String
            Get
                Return ResourceManager.GetString("ConnectionTimedOut", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Controller() As String
            Get
                Return ResourceManager.GetString("Controller", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Copy() As String
            Get
                Return ResourceManager.GetString("Copy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Cover() As String
            Get
                Return ResourceManager.GetString("Cover", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Covers() As String
            Get
                Return ResourceManager.GetString("Covers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property CoversUpdated() As String
            Get
                Return ResourceManager.GetString("CoversUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Database() As String
            Get
                Return ResourceManager.GetString("Database", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseCreationSuspended() As String
            Get
                Return ResourceManager.GetString("DatabaseCreationSuspended", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseImported() As String
            Get
                Return ResourceManager.GetString("DatabaseImported", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseReadFileError() As String
            Get
                Return ResourceManager.GetString("DatabaseReadFileError", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseSaved() As String
            Get
                Return ResourceManager.GetString("DatabaseSaved", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseUpdateCancelled() As String
            Get
                Return ResourceManager.GetString("DatabaseUpdateCancelled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DatabaseValuesOverwritten() As String
            Get
                Return ResourceManager.GetString("DatabaseValuesOverwritten", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DbEdit() As String
            Get
                Return ResourceManager.GetString("DbEdit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property DbUpdate() As String
            Get
                Return ResourceManager.GetString("DbUpdate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Delete() As String
            Get
                Return ResourceManager.GetString("Delete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Descriptions() As String
            Get
                Return ResourceManager.GetString("Descriptions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Displayed() As String
            Get
                Return ResourceManager.GetString("Displayed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Done() As String
            Get
                Return ResourceManager.GetString("Done", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Down() As String
            Get
                Return ResourceManager.GetString("Down", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Duplicate() As String
            Get
                Return ResourceManager.GetString("Duplicate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Emulator() As String
            Get
                Return ResourceManager.GetString("Emulator", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Enable() As String
            Get
                Return ResourceManager.GetString("Enable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ErrorLoadingTheme() As String
            Get
                Return ResourceManager.GetString("ErrorLoadingTheme", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ErrorLoadingTheme2() As String
            Get
                Return ResourceManager.GetString("ErrorLoadingTheme2", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ErrorLoadingUserSystemsXML() As String
            Get
                Return ResourceManager.GetString("ErrorLoadingUserSystemsXML", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ErrorParsingMusicFolder() As String
            Get
                Return ResourceManager.GetString("ErrorParsingMusicFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExcludedWords() As String
            Get
                Return ResourceManager.GetString("ExcludedWords", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExcludeRomsWhoseNameContains() As String
            Get
                Return ResourceManager.GetString("ExcludeRomsWhoseNameContains", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Executable() As String
            Get
                Return ResourceManager.GetString("Executable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExitInEveryWindow() As String
            Get
                Return ResourceManager.GetString("ExitInEveryWindow", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Export() As String
            Get
                Return ResourceManager.GetString("Export", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingArts() As String
            Get
                Return ResourceManager.GetString("ExportingArts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingCovers() As String
            Get
                Return ResourceManager.GetString("ExportingCovers", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingDatabase() As String
            Get
                Return ResourceManager.GetString("ExportingDatabase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingFavorites() As String
            Get
                Return ResourceManager.GetString("ExportingFavorites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingLogos() As String
            Get
                Return ResourceManager.GetString("ExportingLogos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingRoms() As String
            Get
                Return ResourceManager.GetString("ExportingRoms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingScreenshots() As String
            Get
                Return ResourceManager.GetString("ExportingScreenshots", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ExportingVideos() As String
            Get
                Return ResourceManager.GetString("ExportingVideos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Extra() As String
            Get
                Return ResourceManager.GetString("Extra", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Favorites() As String
            Get
                Return ResourceManager.GetString("Favorites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FavoritesOnly() As String
            Get
                Return ResourceManager.GetString("FavoritesOnly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FavoritesOnlyOnOff() As String
            Get
                Return ResourceManager.GetString("FavoritesOnlyOnOff", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FileCopyErrorExportCancelled() As String
            Get
                Return ResourceManager.GetString("FileCopyErrorExportCancelled", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FileNames() As String
            Get
                Return ResourceManager.GetString("FileNames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FilteringProducedEmptyGameList() As String
            Get
                Return ResourceManager.GetString("FilteringProducedEmptyGameList", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FolderPathsOptional() As String
            Get
                Return ResourceManager.GetString("FolderPathsOptional", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GameInfoPanel() As String
            Get
                Return ResourceManager.GetString("GameInfoPanel", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GameListAlignment() As String
            Get
                Return ResourceManager.GetString("GameListAlignment", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Genre() As String
            Get
                Return ResourceManager.GetString("Genre", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GenreInfosUpdated() As String
            Get
                Return ResourceManager.GetString("GenreInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GetDataFromMame() As String
            Get
                Return ResourceManager.GetString("GetDataFromMame", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GettingCurrentDbInfo() As String
            Get
                Return ResourceManager.GetString("GettingCurrentDbInfo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GoEndOfList() As String
            Get
                Return ResourceManager.GetString("GoEndOfList", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property GoTopOfList() As String
            Get
                Return ResourceManager.GetString("GoTopOfList", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hidden() As String
            Get
                Return ResourceManager.GetString("Hidden", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Hide() As String
            Get
                Return ResourceManager.GetString("Hide", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Import() As String
            Get
                Return ResourceManager.GetString("Import", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property InitHelpMessage() As String
            Get
                Return ResourceManager.GetString("InitHelpMessage", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Input() As String
            Get
                Return ResourceManager.GetString("Input", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property IPacInterface() As String
            Get
                Return ResourceManager.GetString("IPacInterface", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property JumpNextLetter() As String
            Get
                Return ResourceManager.GetString("JumpNextLetter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property JumpPrevLetter() As String
            Get
                Return ResourceManager.GetString("JumpPrevLetter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Keyboard() As String
            Get
                Return ResourceManager.GetString("Keyboard", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Keys() As String
            Get
                Return ResourceManager.GetString("Keys", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Language() As String
            Get
                Return ResourceManager.GetString("Language", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Last10PlayedGames() As String
            Get
                Return ResourceManager.GetString("Last10PlayedGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LaunchGame() As String
            Get
                Return ResourceManager.GetString("LaunchGame", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Left() As String
            Get
                Return ResourceManager.GetString("Left", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property List() As String
            Get
                Return ResourceManager.GetString("List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Lock() As String
            Get
                Return ResourceManager.GetString("Lock", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Logo() As String
            Get
                Return ResourceManager.GetString("Logo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Logos() As String
            Get
                Return ResourceManager.GetString("Logos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property LogosUpdated() As String
            Get
                Return ResourceManager.GetString("LogosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Main() As String
            Get
                Return ResourceManager.GetString("Main", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Maximized() As String
            Get
                Return ResourceManager.GetString("Maximized", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Medias() As String
            Get
                Return ResourceManager.GetString("Medias", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MergingNewGamesToDb() As String
            Get
                Return ResourceManager.GetString("MergingNewGamesToDb", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Minimized() As String
            Get
                Return ResourceManager.GetString("Minimized", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Miscellaneous() As String
            Get
                Return ResourceManager.GetString("Miscellaneous", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Mode() As String
            Get
                Return ResourceManager.GetString("Mode", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MoveToRecycleBin() As String
            Get
                Return ResourceManager.GetString("MoveToRecycleBin", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MoviesUpdated() As String
            Get
                Return ResourceManager.GetString("MoviesUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Music() As String
            Get
                Return ResourceManager.GetString("Music", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MusicFadeInOut() As String
            Get
                Return ResourceManager.GetString("MusicFadeInOut", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Musics() As String
            Get
                Return ResourceManager.GetString("Musics", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property MuteAudio() As String
            Get
                Return ResourceManager.GetString("MuteAudio", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Name() As String
            Get
                Return ResourceManager.GetString("Name", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Navigation() As String
            Get
                Return ResourceManager.GetString("Navigation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Never() As String
            Get
                Return ResourceManager.GetString("Never", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NewGamesFound() As String
            Get
                Return ResourceManager.GetString("NewGamesFound", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoConfigurationFile() As String
            Get
                Return ResourceManager.GetString("NoConfigurationFile", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoConnectionOrOffline() As String
            Get
                Return ResourceManager.GetString("NoConnectionOrOffline", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoGenreDataInDatabase() As String
            Get
                Return ResourceManager.GetString("NoGenreDataInDatabase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NonCompliantDataOnWebserver() As String
            Get
                Return ResourceManager.GetString("NonCompliantDataOnWebserver", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoneListFolderContent() As String
            Get
                Return ResourceManager.GetString("NoneListFolderContent", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Normal() As String
            Get
                Return ResourceManager.GetString("Normal", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoSystemActivatedInRunway() As String
            Get
                Return ResourceManager.GetString("NoSystemActivatedInRunway", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoteFileNotAvailable() As String
            Get
                Return ResourceManager.GetString("NoteFileNotAvailable", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NoteWindow() As String
            Get
                Return ResourceManager.GetString("NoteWindow", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Notification() As String
            Get
                Return ResourceManager.GetString("Notification", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NotMameApplication() As String
            Get
                Return ResourceManager.GetString("NotMameApplication", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property NplayersNotFound() As String
            Get
                Return ResourceManager.GetString("NplayersNotFound", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OnConflict() As String
            Get
                Return ResourceManager.GetString("OnConflict", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OnePathAtLeastNotValid() As String
            Get
                Return ResourceManager.GetString("OnePathAtLeastNotValid", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Open() As String
            Get
                Return ResourceManager.GetString("Open", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OpenDestinationFolder() As String
            Get
                Return ResourceManager.GetString("OpenDestinationFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OpenInExplorer() As String
            Get
                Return ResourceManager.GetString("OpenInExplorer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OutputScreen() As String
            Get
                Return ResourceManager.GetString("OutputScreen", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Overview() As String
            Get
                Return ResourceManager.GetString("Overview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property OverviewInfosUpdated() As String
            Get
                Return ResourceManager.GetString("OverviewInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PageDown() As String
            Get
                Return ResourceManager.GetString("PageDown", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PageUp() As String
            Get
                Return ResourceManager.GetString("PageUp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Pick() As String
            Get
                Return ResourceManager.GetString("Pick", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PickGamesFrom() As String
            Get
                Return ResourceManager.GetString("PickGamesFrom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Players() As String
            Get
                Return ResourceManager.GetString("Players", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PlayersInfosUpdated() As String
            Get
                Return ResourceManager.GetString("PlayersInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PreferencesWindow() As String
            Get
                Return ResourceManager.GetString("PreferencesWindow", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PreLaunch() As String
            Get
                Return ResourceManager.GetString("PreLaunch", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property PrevDatabaseErased() As String
            Get
                Return ResourceManager.GetString("PrevDatabaseErased", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Quit() As String
            Get
                Return ResourceManager.GetString("Quit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property QuitMgalaxy() As String
            Get
                Return ResourceManager.GetString("QuitMgalaxy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RandomGamePick() As String
            Get
                Return ResourceManager.GetString("RandomGamePick", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RandomMusicPick() As String
            Get
                Return ResourceManager.GetString("RandomMusicPick", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Ready() As String
            Get
                Return ResourceManager.GetString("Ready", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ReallyQuit() As String
            Get
                Return ResourceManager.GetString("ReallyQuit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RefToMissingRomsDeleted() As String
            Get
                Return ResourceManager.GetString("RefToMissingRomsDeleted", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Release() As String
            Get
                Return ResourceManager.GetString("Release", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ReleaseInfosUpdated() As String
            Get
                Return ResourceManager.GetString("ReleaseInfosUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RememberChoiceOfGame() As String
            Get
                Return ResourceManager.GetString("RememberChoiceOfGame", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RemoveRefToMissingRoms() As String
            Get
                Return ResourceManager.GetString("RemoveRefToMissingRoms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RemoveSelectedItemsFromDatabase() As String
            Get
                Return ResourceManager.GetString("RemoveSelectedItemsFromDatabase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Rename() As String
            Get
                Return ResourceManager.GetString("Rename", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Replace() As String
            Get
                Return ResourceManager.GetString("Replace", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RescanDirectories() As String
            Get
                Return ResourceManager.GetString("RescanDirectories", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ResetOnSystemChange() As String
            Get
                Return ResourceManager.GetString("ResetOnSystemChange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ResetToDefSettings() As String
            Get
                Return ResourceManager.GetString("ResetToDefSettings", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RestartAppToApply() As String
            Get
                Return ResourceManager.GetString("RestartAppToApply", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ResumeDatabaseUpdate() As String
            Get
                Return ResourceManager.GetString("ResumeDatabaseUpdate", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RevealInExplorer() As String
            Get
                Return ResourceManager.GetString("RevealInExplorer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Right() As String
            Get
                Return ResourceManager.GetString("Right", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Rom() As String
            Get
                Return ResourceManager.GetString("Rom", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property RomFolderEmpty() As String
            Get
                Return ResourceManager.GetString("RomFolderEmpty", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Roms() As String
            Get
                Return ResourceManager.GetString("Roms", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Save() As String
            Get
                Return ResourceManager.GetString("Save", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SaveTop10Window() As String
            Get
                Return ResourceManager.GetString("SaveTop10Window", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Screensaver() As String
            Get
                Return ResourceManager.GetString("Screensaver", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Screenshot() As String
            Get
                Return ResourceManager.GetString("Screenshot", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Screenshots() As String
            Get
                Return ResourceManager.GetString("Screenshots", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ScreenshotsUpdated() As String
            Get
                Return ResourceManager.GetString("ScreenshotsUpdated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ScrollingSpeed() As String
            Get
                Return ResourceManager.GetString("ScrollingSpeed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SearchWindow() As String
            Get
                Return ResourceManager.GetString("SearchWindow", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SeekingMatchFor() As String
            Get
                Return ResourceManager.GetString("SeekingMatchFor", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SelectDirectoryForArchive() As String
            Get
                Return ResourceManager.GetString("SelectDirectoryForArchive", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Selected() As String
            Get
                Return ResourceManager.GetString("Selected", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SelectInEveryWindow() As String
            Get
                Return ResourceManager.GetString("SelectInEveryWindow", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SelectSystem() As String
            Get
                Return ResourceManager.GetString("SelectSystem", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Server() As String
            Get
                Return ResourceManager.GetString("Server", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Settings() As String
            Get
                Return ResourceManager.GetString("Settings", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SetToNoneExplanation() As String
            Get
                Return ResourceManager.GetString("SetToNoneExplanation", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Show() As String
            Get
                Return ResourceManager.GetString("Show", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ShutdownOnQuit() As String
            Get
                Return ResourceManager.GetString("ShutdownOnQuit", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Simultaneous() As String
            Get
                Return ResourceManager.GetString("Simultaneous", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Skip() As String
            Get
                Return ResourceManager.GetString("Skip", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SnapshotsSeparated() As String
            Get
                Return ResourceManager.GetString("SnapshotsSeparated", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Space() As String
            Get
                Return ResourceManager.GetString("Space", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Start() As String
            Get
                Return ResourceManager.GetString("Start", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property StartAfter() As String
            Get
                Return ResourceManager.GetString("StartAfter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property State() As String
            Get
                Return ResourceManager.GetString("State", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property StopSuspend() As String
            Get
                Return ResourceManager.GetString("StopSuspend", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SubmittedGames() As String
            Get
                Return ResourceManager.GetString("SubmittedGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SupportMgalaxy() As String
            Get
                Return ResourceManager.GetString("SupportMgalaxy", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SwitchFilenamesDescriptions() As String
            Get
                Return ResourceManager.GetString("SwitchFilenamesDescriptions", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SwitchGameAfter() As String
            Get
                Return ResourceManager.GetString("SwitchGameAfter", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SwitchToNextSystem() As String
            Get
                Return ResourceManager.GetString("SwitchToNextSystem", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SwitchToPrevSystem() As String
            Get
                Return ResourceManager.GetString("SwitchToPrevSystem", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SystemChange() As String
            Get
                Return ResourceManager.GetString("SystemChange", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property SystemNotExistsOnServer() As String
            Get
                Return ResourceManager.GetString("SystemNotExistsOnServer", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Systems() As String
            Get
                Return ResourceManager.GetString("Systems", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Texts() As String
            Get
                Return ResourceManager.GetString("Texts", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Theme() As String
            Get
                Return ResourceManager.GetString("Theme", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ThisGameWillBeSkipped() As String
            Get
                Return ResourceManager.GetString("ThisGameWillBeSkipped", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ThisMessageWillRepeat() As String
            Get
                Return ResourceManager.GetString("ThisMessageWillRepeat", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Top10FavoriteGames() As String
            Get
                Return ResourceManager.GetString("Top10FavoriteGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Top10Window() As String
            Get
                Return ResourceManager.GetString("Top10Window", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Total() As String
            Get
                Return ResourceManager.GetString("Total", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UnambiguousNameOnly() As String
            Get
                Return ResourceManager.GetString("UnambiguousNameOnly", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Up() As String
            Get
                Return ResourceManager.GetString("Up", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Update() As String
            Get
                Return ResourceManager.GetString("Update", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdateEverything() As String
            Get
                Return ResourceManager.GetString("UpdateEverything", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdateNewGames() As String
            Get
                Return ResourceManager.GetString("UpdateNewGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdateSelectedGames() As String
            Get
                Return ResourceManager.GetString("UpdateSelectedGames", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UpdatingDataFor() As String
            Get
                Return ResourceManager.GetString("UpdatingDataFor", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UseDatabase() As String
            Get
                Return ResourceManager.GetString("UseDatabase", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UseImages() As String
            Get
                Return ResourceManager.GetString("UseImages", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UserIntervention() As String
            Get
                Return ResourceManager.GetString("UserIntervention", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UserSystemDelete() As String
            Get
                Return ResourceManager.GetString("UserSystemDelete", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UserSystems() As String
            Get
                Return ResourceManager.GetString("UserSystems", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UseScreensaver() As String
            Get
                Return ResourceManager.GetString("UseScreensaver", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UseScreensaverCaution() As String
            Get
                Return ResourceManager.GetString("UseScreensaverCaution", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property UseScript() As String
            Get
                Return ResourceManager.GetString("UseScript", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidArtFolder() As String
            Get
                Return ResourceManager.GetString("ValidArtFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidCoverFolder() As String
            Get
                Return ResourceManager.GetString("ValidCoverFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidImageFolder() As String
            Get
                Return ResourceManager.GetString("ValidImageFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidLogoFolder() As String
            Get
                Return ResourceManager.GetString("ValidLogoFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidMameApp() As String
            Get
                Return ResourceManager.GetString("ValidMameApp", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidMovieFolder() As String
            Get
                Return ResourceManager.GetString("ValidMovieFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidRomFolder() As String
            Get
                Return ResourceManager.GetString("ValidRomFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ValidScreenshotFolder() As String
            Get
                Return ResourceManager.GetString("ValidScreenshotFolder", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Video() As String
            Get
                Return ResourceManager.GetString("Video", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property VideoPreview() As String
            Get
                Return ResourceManager.GetString("VideoPreview", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Videos() As String
            Get
                Return ResourceManager.GetString("Videos", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Volumes() As String
            Get
                Return ResourceManager.GetString("Volumes", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property WhichSlotSaveGameTo() As String
            Get
                Return ResourceManager.GetString("WhichSlotSaveGameTo", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Windows() As String
            Get
                Return ResourceManager.GetString("Windows", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property WindowWillAutoClose() As String
            Get
                Return ResourceManager.GetString("WindowWillAutoClose", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
