Imports System.IO
Imports System.Xml

''' <summary>
''' The program's shared state: its main form, its configuration and its materials-list database.
''' </summary>
Module ProgramModule

    Public MainForm As BramevanMain
    ''' <summary>
    ''' True from the main form's Load to its first Activated.
    ''' </summary>
    Public MainFormLoading As Boolean

    ''' <summary>
    ''' The help file beside the program, which Help > Help Index and the compound classes open.
    ''' </summary>
    Public ReadOnly BramevanHelpfile As String = Path.Combine(Application.StartupPath, "Bramevan.chm")

#Region "Configuration"
    Public ReadConfig As ReadConfigurationClass
    Public ConfigHashTable As Hashtable
    Public SetConfig As SetConfigurationClass

    Public Structure ConfigurationValues
        Dim DefaultDatabaseName As String
        Dim IsCopyValueToWeight As Boolean
        Dim IsCopyValueToVolume As Boolean
        Dim IsCopyValuesToTempPressBP As Boolean
        Dim AppTop As Integer
        Dim AppLeft As Integer
        Dim UserName As String
        Dim SerialNumber As String
    End Structure

    ''' <summary>
    ''' The settings as read at start and as changed since; SaveConfiguration writes them back.
    ''' </summary>
    Public ConfigurationValuesToSave As ConfigurationValues

    ''' <summary>
    ''' Reads the Application__Specific section: the default materials list and the copy choices
    ''' of the Density List and of the Materials List.
    ''' </summary>
    Public Sub ReadApplicationSpecificData()
        With ConfigurationValuesToSave
            .DefaultDatabaseName = SetConfig.GetSetting("DefaultDatabaseName", "")
            .IsCopyValueToWeight = CBool(SetConfig.GetSetting("IsCopyValueToWeight", "True"))
            .IsCopyValueToVolume = CBool(SetConfig.GetSetting("IsCopyValueToVolume", "True"))
            .IsCopyValuesToTempPressBP = CBool(SetConfig.GetSetting("IsCopyValuesToTempPressBP", "True"))
        End With
    End Sub

    ''' <summary>
    ''' Reads the User__Info section: the window's position (the designer's where none is kept),
    ''' and the user name and serial number that registration keeps.
    ''' </summary>
    Public Sub ReadUserInfo()
        With ConfigurationValuesToSave
            .AppTop = CInt(SetConfig.GetSetting("AppTop", CStr(MainForm.Top)))
            .AppLeft = CInt(SetConfig.GetSetting("AppLeft", CStr(MainForm.Left)))
            .UserName = SetConfig.GetSetting("UserName", "")
            .SerialNumber = SetConfig.GetSetting("SerialNumber", "")
        End With
    End Sub

    ''' <summary>
    ''' Applies the setting named (every one for "") that Load does not set itself: the database
    ''' that the Lists menu opens.
    ''' </summary>
    Public Sub SetConfigValuesToApp(ByVal Setting As String)
        If Setting = "" OrElse Setting = "DefaultDatabaseName" Then
            CurrentDatabaseName = ConfigurationValuesToSave.DefaultDatabaseName
        End If
    End Sub

    ''' <summary>
    ''' Writes every setting back to the configuration file, with the window's current position.
    ''' </summary>
    Public Sub SaveConfiguration()
        With ConfigurationValuesToSave
            If MainForm.WindowState = FormWindowState.Normal Then
                .AppTop = MainForm.Top
                .AppLeft = MainForm.Left
            End If
            SetConfig.SectionName = "Application__Specific"
            SetConfig.SetSetting("DefaultDatabaseName", .DefaultDatabaseName)
            SetConfig.SetSetting("IsCopyValueToWeight", CStr(.IsCopyValueToWeight))
            SetConfig.SetSetting("IsCopyValueToVolume", CStr(.IsCopyValueToVolume))
            SetConfig.SetSetting("IsCopyValuesToTempPressBP", CStr(.IsCopyValuesToTempPressBP))
            SetConfig.SectionName = "User__Info"
            SetConfig.SetSetting("AppTop", CStr(.AppTop))
            SetConfig.SetSetting("AppLeft", CStr(.AppLeft))
            SetConfig.SetSetting("UserName", .UserName)
            SetConfig.SetSetting("SerialNumber", .SerialNumber)
        End With
        ReadConfig.Save()
    End Sub
#End Region

#Region "Materials-list database"
    Public Enum OpenDBPurposeTypes
        MainDatabase    'The materials list that the Lists menu shows
        ImportDatabase  'A materials list to import into it
    End Enum

    Public CurrentDatabaseName As String
    ''' <summary>
    ''' The connection points at CurrentDatabaseName.
    ''' </summary>
    Public MatListDBOpen As Boolean
#End Region

End Module

''' <summary>
''' Reads the configuration file: a root element holding one element a section, each holding
''' &lt;add key="..." value="..."/&gt; settings. ConfigurationSettingsHashTable holds a Hashtable of
''' settings for each section name.
''' </summary>
Public Class ReadConfigurationClass

    Public ReadOnly FileName As String
    Public ReadOnly ConfigurationSettingsHashTable As New Hashtable

    ''' <summary>
    ''' With IgnoreMissingFile, a file that is not there reads as no settings.
    ''' </summary>
    Public Sub New(ByVal FileName As String, ByVal IgnoreMissingFile As Boolean)
        Me.FileName = FileName
        If IgnoreMissingFile AndAlso Not File.Exists(FileName) Then Exit Sub
        Dim Document As New XmlDocument
        Document.Load(FileName)
        For Each Section As XmlElement In Document.DocumentElement.ChildNodes.OfType(Of XmlElement)()
            Dim Settings As New Hashtable
            For Each Setting As XmlElement In Section.ChildNodes.OfType(Of XmlElement)()
                Settings(Setting.GetAttribute("key")) = Setting.GetAttribute("value")
            Next
            ConfigurationSettingsHashTable(Section.Name) = Settings
        Next
    End Sub

    ''' <summary>
    ''' Writes the settings, as they now stand, to the file.
    ''' </summary>
    Public Sub Save()
        Dim Document As New XmlDocument
        Document.AppendChild(Document.CreateElement("configuration"))
        For Each SectionName As String In ConfigurationSettingsHashTable.Keys
            Dim Section As XmlElement = Document.CreateElement(SectionName)
            Dim Settings As Hashtable = CType(ConfigurationSettingsHashTable(SectionName), Hashtable)
            For Each Key As String In Settings.Keys
                Dim Setting As XmlElement = Document.CreateElement("add")
                Setting.SetAttribute("key", Key)
                Setting.SetAttribute("value", CStr(Settings(Key)))
                Section.AppendChild(Setting)
            Next
            Document.DocumentElement.AppendChild(Section)
        Next
        Document.Save(FileName)
    End Sub

End Class

''' <summary>
''' Reads and sets the settings of one section (SectionName) of the configuration's settings.
''' </summary>
Public Class SetConfigurationClass

    Private ReadOnly Sections As Hashtable
    Public Property SectionName As String

    Public Sub New(ByVal Sections As Hashtable, ByVal SectionName As String)
        Me.Sections = Sections
        Me.SectionName = SectionName
    End Sub

    Public Function GetSetting(ByVal Key As String, ByVal DefaultValue As String) As String
        Dim Settings As Hashtable = CType(Sections(SectionName), Hashtable)
        If Settings Is Nothing OrElse Not Settings.ContainsKey(Key) Then Return DefaultValue
        Return CStr(Settings(Key))
    End Function

    Public Sub SetSetting(ByVal Key As String, ByVal Value As String)
        If Not Sections.ContainsKey(SectionName) Then Sections(SectionName) = New Hashtable
        CType(Sections(SectionName), Hashtable)(Key) = Value
    End Sub

End Class
