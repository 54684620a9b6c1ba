Imports System.Runtime.InteropServices

''' <summary>
''' Wraps the user32 display-settings calls. ChangeSettings reads one display's current mode into a
''' DEVMODE, changes its size and rotation, and writes it back. Each outcome comes back as a
''' ChangeResults value plus an error text, so callers never see an exception.
''' </summary>
Public Class ScreenProperties

    ''' <summary>
    ''' Passed as iModeNum so that EnumDisplaySettings returns the mode the display runs now, not an
    ''' entry from its list of supported modes.
    ''' </summary>
    Private Const ENUM_CURRENT_SETTINGS As Integer = -1
    ''' <summary>
    ''' Makes ChangeDisplaySettingsEx store the new mode in the registry as well as apply it, so the
    ''' mode outlasts a restart.
    ''' </summary>
    Private Const CDS_UPDATEREGISTRY As UInteger = &H1
    ''' <summary>
    ''' dmFields bits that tell ChangeDisplaySettingsEx which DEVMODE members to honour; it ignores
    ''' every member whose bit is clear.
    ''' </summary>
    Private Const DM_DISPLAYORIENTATION As Integer = &H80
    Private Const DM_PELSWIDTH As Integer = &H80000
    Private Const DM_PELSHEIGHT As Integer = &H100000
    ''' <summary>
    ''' ChangeSettings maps these three ChangeDisplaySettingsEx return codes one by one; every other
    ''' code becomes ErrorNoChange.
    ''' </summary>
    Private Const DISP_CHANGE_SUCCESSFUL As Integer = 0
    Private Const DISP_CHANGE_RESTART As Integer = 1
    Private Const DISP_CHANGE_BADMODE As Integer = -2

    ''' <summary>
    ''' SuccessNoAction means the display already had the requested mode and nothing was written.
    ''' ErrorNoChange covers both a failed read and any unmapped return code. Exception means
    ''' ErrorText holds a caught exception's message.
    ''' </summary>
    Enum ChangeResults
        Success
        SuccessNoAction
        SuccessRebootRequired
        ErrorModeInvalid
        ErrorNoChange
        Exception
    End Enum

    ''' <summary>
    ''' Windows' DMDO_ rotation values. DoNotChange keeps the display's current rotation.
    ''' </summary>
    Enum OrientationEnum
        ''' <summary>
        ''' -1 lies outside the DMDO_ range, so ChangeSettings can tell it apart and substitute the
        ''' display's current rotation. DMDO_270 is odd, so it swaps width and height.
        ''' </summary>
        DoNotChange = -1
        DMDO_270 = 3
    End Enum

    ''' <summary>
    ''' Field order and sizes must match the native DEVMODE, because the structure is passed ByRef
    ''' as raw memory.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Structure DEVMODE
        ''' <summary>
        ''' With CharSet.Ansi each of these fixed strings takes 32 bytes, the size of the native
        ''' device-name and form-name arrays.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmDeviceName As String
        Public dmSpecVersion As Short
        Public dmDriverVersion As Short
        Public dmSize As Short
        Public dmDriverExtra As Short
        Public dmFields As Integer
        ''' <summary>
        ''' In the native DEVMODE these four members share a union with the printer fields; only the
        ''' display variant is declared here.
        ''' </summary>
        Public dmPositionX As Integer
        Public dmPositionY As Integer
        Public dmDisplayOrientation As Integer
        Public dmDisplayFixedOutput As Integer
        Public dmColor As Short
        Public dmDuplex As Short
        Public dmYResolution As Short
        Public dmTTOption As Short
        Public dmCollate As Short
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmFormName As String
        Public dmLogPixels As Short
        Public dmBitsPerPel As Integer
        Public dmPelsWidth As Integer
        Public dmPelsHeight As Integer
        Public dmDisplayFlags As Integer
        Public dmDisplayFrequency As Integer
        Public dmICMMethod As Integer
        Public dmICMIntent As Integer
        Public dmMediaType As Integer
        Public dmDitherType As Integer
        Public dmReserved1 As Integer
        Public dmReserved2 As Integer
        Public dmPanningWidth As Integer
        Public dmPanningHeight As Integer
    End Structure

    ''' <summary>
    ''' The Ansi "A" entry points match the Ansi marshalling of the device name and of DEVMODE's
    ''' strings. The call returns False when the device does not exist or its mode cannot be read.
    ''' </summary>
    Private Declare Ansi Function EnumDisplaySettings Lib "user32.dll" Alias "EnumDisplaySettingsA" (ByVal lpszDeviceName As String, _
                                                                                                  ByVal iModeNum As Integer, _
                                                                                                  ByRef lpDevMode As DEVMODE) As Boolean

    ''' <summary>
    ''' ByRef hands Windows the address of the marshalled DEVMODE. The return value is one of the
    ''' DISP_CHANGE_ codes.
    ''' </summary>
    Private Declare Ansi Function ChangeDisplaySettingsEx Lib "user32.dll" Alias "ChangeDisplaySettingsExA" (ByVal lpszDeviceName As String, _
                                                                                                          ByRef lpDevMode As DEVMODE, _
                                                                                                          ByVal hwnd As IntPtr, _
                                                                                                          ByVal dwflags As UInteger, _
                                                                                                          ByVal lParam As IntPtr) As Integer

    ''' <summary>
    ''' Sets the resolution and rotation of display Display (1 is the first display) and stores
    ''' them in the registry. Width and Height are those of the unrotated screen: a rotation by 90
    ''' or 270 degrees swaps them.
    ''' </summary>
    Public Shared Function ChangeSettings(ByVal Width As Integer, ByVal Height As Integer, ByVal Orientation As OrientationEnum, ByVal Display As Integer, ByRef ErrorText As String) As ChangeResults

        Try
            ' Display 1 gives the GDI device name \\.\DISPLAY1. A number with no such display
            ' makes the read below fail, and the call returns ErrorNoChange.
            Dim deviceName As String = "\\.\DISPLAY" & Display
            Dim dm As New DEVMODE()
            ' Must be set before the read: Windows uses dmSize to know which DEVMODE layout it was
            ' given and how much of it to fill.
            dm.dmSize = CShort(Marshal.SizeOf(dm))

            ' The change starts from the current mode, so fields not touched below, such as colour
            ' depth, frequency and position, are written back as they were.
            If Not EnumDisplaySettings(deviceName, ENUM_CURRENT_SETTINGS, dm) Then
                ErrorText = "Could not read the settings of " & deviceName
                Return ChangeResults.ErrorNoChange
            End If

            Dim newOrientation As Integer = If(Orientation = OrientationEnum.DoNotChange, dm.dmDisplayOrientation, Orientation)
            ' Odd DMDO_ values are the 90 and 270 degree rotations. For these the unrotated size
            ' is swapped: 1920x1080 with DMDO_270 is stored as dmPelsWidth 1080, dmPelsHeight
            ' 1920.
            If newOrientation Mod 2 = 1 Then
                Dim swap As Integer = Width
                Width = Height
                Height = swap
            End If

            ' The comparison uses the swapped values. A display already at 1080x1920 with rotation
            ' 3 therefore returns SuccessNoAction without touching the registry.
            If dm.dmPelsWidth = Width AndAlso dm.dmPelsHeight = Height AndAlso dm.dmDisplayOrientation = newOrientation Then
                Return ChangeResults.SuccessNoAction
            End If

            dm.dmPelsWidth = Width
            dm.dmPelsHeight = Height
            dm.dmDisplayOrientation = newOrientation
            ' Overwrites the flags the read returned, so that only size and rotation are requested
            ' as changes.
            dm.dmFields = DM_PELSWIDTH Or DM_PELSHEIGHT Or DM_DISPLAYORIENTATION

            Select Case ChangeDisplaySettingsEx(deviceName, dm, IntPtr.Zero, CDS_UPDATEREGISTRY, IntPtr.Zero)
                Case DISP_CHANGE_SUCCESSFUL
                    Return ChangeResults.Success
                Case DISP_CHANGE_RESTART
                    Return ChangeResults.SuccessRebootRequired
                ' The message shows the size after any swap, as the display was asked to take it.
                Case DISP_CHANGE_BADMODE
                    ErrorText = "The display refuses " & Width & "x" & Height
                    Return ChangeResults.ErrorModeInvalid
                Case Else
                    ErrorText = "The settings of " & deviceName & " were not changed"
                    Return ChangeResults.ErrorNoChange
            End Select

        Catch ex As Exception
            ' ErrorText is assigned only on failure paths; after a success the caller's variable
            ' is left unchanged.
            ErrorText = ex.Message
            Return ChangeResults.Exception
        End Try

    End Function

End Class
