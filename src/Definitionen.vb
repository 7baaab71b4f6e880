''' <summary>
''' Shared module-level state and constants for the program: registry key paths, application names,
''' the BricsCAD application object with version numbers, download locations and update flags.
''' </summary>
Module Definitionen


    ''' <summary>
    ''' Pairs an error flag with a layer name; AltPara holds the shared instance.
    ''' </summary>
    Public Structure AP
        Public Fehler As Boolean
        Public AktiveLayer As String
    End Structure

    Public BeendenOhneAbfrage As Boolean = False

    Public Const AppName1 = "ASK_PM_POS_NR"
    Public Const AppName2 = "ASK_PM_TEILE_NR"
    Public Const AppName3 = "ASK_PM_VIEWPORT_NR"

    ''' <summary>
    ''' Hive prefix, concatenated with AppSubKey or AppSubKeyPM to form full registry paths.
    ''' </summary>
    Public Const AppKeyLOCAL = "HKEY_CURRENT_USER\"
    Public Const AppSubKey = "Software\ASK_BuS-Manager\17\"
    Public Const AppSubKeyPM = "Software\ASK_PowerMenu\17\"

    Public AltPara As AP
    Public VersionsNr As Short
    Public BCadObj As BricscadApp.AcadApplication

    Public SpracheNr As Short
    Public ACadVersion As Short
    Public BCadVersion As Short

    ''' <summary>
    ''' Each entry holds a version tag and a COM ProgID separated by "|", newest first, e.g. "V16"
    ''' and the 16.0 ProgID.
    ''' </summary>
    Public BcadSchlüsselNamen() As String = {"V17|BricscadApp.AcadApplication.17.0",
        "V16|BricscadApp.AcadApplication.16.0",
        "V15|BricscadApp.AcadApplication.15.0",
        "V14|BricscadApp.AcadApplication.14.0",
        "V13|BricscadApp.AcadApplication.13.0"
    }


    Public ProjektDateiNamen As String


    Public UrlDatenPfad1 As String = "http://www.vendor.example/Download/BuS-Daten/"
    Public UrlDatenPfad2 As String = "http://www.vendor.example/Download/"
    Public UrlDateiNamen As String = "BuS.Info"
    Public Aktualisieren As Boolean
    Public Const AppKeyRegName = "HKEY_CURRENT_USER\SOFTWARE\ASK_ELDABEX\"

    Public Produktnamen As String


    ''' <summary>
    ''' Matches the "17" segment in both registry subkeys.
    ''' </summary>
    Public Const AskBlockVersion As Byte = 17


    Public StandardVerzeichnisListe As String
End Module
