Imports System.Configuration

''' <summary>
''' The kind of software that this service keeps up to date.
''' </summary>
Public Enum SoftwareType
    Kiosk
    Trailer
End Enum

''' <summary>
''' The service's settings, read once from the appSettings of its App.config.
''' </summary>
Public Class Config

    Private Shared _ConfigFile As Config

    Public Shared ReadOnly Property ConfigFile As Config
        Get
            If _ConfigFile Is Nothing Then
                _ConfigFile = New Config
            End If
            Return _ConfigFile
        End Get
    End Property

    ''' <summary>
    ''' The installed software's kind, appSettings "SoftwareType".
    ''' </summary>
    Public ReadOnly Property Type As SoftwareType = CType([Enum].Parse(GetType(SoftwareType), ConfigurationManager.AppSettings("SoftwareType")), SoftwareType)

    ''' <summary>
    ''' The file whose version is the installed software's version, appSettings "SoftwarePath".
    ''' </summary>
    Public ReadOnly Property Path As String = ConfigurationManager.AppSettings("SoftwarePath")

End Class

Public Module KioskIdentity

    ''' <summary>
    ''' The kiosk's GUID, as the kiosk's own config (c:\install\config.ini) holds it.
    ''' </summary>
    Public Function GetLocalGuidAsString() As String
        Return libDraneTia.Config.ConfigFile.KioskGUID.ToString()
    End Function

End Module
