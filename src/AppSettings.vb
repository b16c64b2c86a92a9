' Saves the application settings, currently just a license number, as XML in app.xml under
' COMMON_APP_PATH. SaveSettings serializes the current instance and overwrites the file. The
' shared OpenSettings reads the file back, or returns a new instance with license number 0 when
' the file does not exist.
Imports System.Xml.Serialization
Imports System.IO
Public Class AppSettings
    Private mLicenseNumber As ULong = 0UL

    Public Sub New()
        MyBase.New()
    End Sub
    Public Property LicenseNumber() As ULong
        Get
            Return mLicenseNumber
        End Get
        Set(ByVal value As ULong)
            mLicenseNumber = value
        End Set
    End Property

    Public Sub SaveSettings()
        Dim strSettingsFileLocation As String = COMMON_APP_PATH + "\app.xml"

        ' XmlSerializer writes public read/write properties, so LicenseNumber is what reaches the
        ' file. A new setting needs both a public getter and a public setter to be saved and
        ' restored.
        Dim reader As XmlSerializer = New XmlSerializer(GetType(AppSettings))
        Dim SettingsWriter As StreamWriter = New StreamWriter(strSettingsFileLocation)
        reader.Serialize(SettingsWriter, Me)
        SettingsWriter.Close()

    End Sub
    Public Shared Function OpenSettings() As AppSettings
        Dim reader As XmlSerializer = New XmlSerializer(GetType(AppSettings))

        Dim strSettingsFileLocation As String = COMMON_APP_PATH + "\app.xml"
        If File.Exists(strSettingsFileLocation) Then
            Dim settingsReader As New System.Xml.XmlTextReader(New StreamReader(strSettingsFileLocation))
            ' DTD processing is prohibited and no resolver is set, so reading the file cannot pull
            ' in external entities.
            settingsReader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            settingsReader.XmlResolver = Nothing
            Dim myAppSettings As AppSettings = _
              DirectCast(reader.Deserialize(settingsReader), AppSettings)
            settingsReader.Close()

            Return myAppSettings
        Else
            Return New AppSettings()
        End If
    End Function
End Class
