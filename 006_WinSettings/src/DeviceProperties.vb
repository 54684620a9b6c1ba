' Finds a device whose description or instance ID starts with a given text, and asks the device
' installer to enable or disable that first match. DisableDevice builds a device information set
' across all setup classes and walks it by index. For each device it reads a candidate string
' through GetDeviceInstanceId or GetStringPropertyForDevice, chosen by Mode. On a match it
' attaches property-change parameters with SetupDiSetClassInstallParams, then calls
' SetupDiChangeState on the same set and element. CheckError turns a nonzero last Win32 error into
' an ApplicationException after each setup call, and the set handle is released in a Finally
' block.
Imports System.Runtime.InteropServices

Public Class DeviceProperties

    ''' <summary>
    ''' These values are passed to the SetupDi calls or compared against the last Win32 error.
    ''' ERROR_NO_MORE_ITEMS ends the enumeration loop, and ERROR_INSUFFICIENT_BUFFER triggers the
    ''' buffer resize in the two string readers.
    ''' </summary>
    Private Const DIF_PROPERTYCHANGE As UInteger = &H12
    Private Const DICS_ENABLE As UInteger = &H1
    Private Const DICS_DISABLE As UInteger = &H2
    Private Const DICS_FLAG_GLOBAL As UInteger = &H1
    Private Const DIGCF_ALLCLASSES As UInteger = &H4
    Private Const DIGCF_PRESENT As UInteger = &H2
    Private Const ERROR_INVALID_DATA As UInteger = 13
    Private Const ERROR_INSUFFICIENT_BUFFER = 122
    Private Const ERROR_NO_MORE_ITEMS As UInteger = 259
    Private Const ERROR_ELEMENT_NOT_FOUND As UInteger = 1168

    ''' <summary>
    ''' Selects which string DisableDevice compares with the filter: the device description for
    ''' ByName, or the device instance ID for ByInstanceId.
    ''' </summary>
    Enum Mode
        ByName
        ByInstanceId
    End Enum

    ''' <summary>
    ''' The header comes first, followed by three UIntegers. Marshal.SizeOf of the whole structure
    ''' is passed as the parameter size, so the field order and types must match what setupapi
    ''' expects.
    ''' </summary>
    Structure SP_PROPCHANGE_PARAMS
        Public ClassInstallHeader As SP_CLASSINSTALL_HEADER
        Public StateChange As UInteger
        Public Scope As UInteger
        Public HwProfile As UInteger
    End Structure

    Structure SP_CLASSINSTALL_HEADER
        Public cbSize As UInteger
        Public InstallFunction As UInteger
    End Structure

    ''' <summary>
    ''' cbSize must be set to Marshal.SizeOf before the structure is handed to
    ''' SetupDiEnumDeviceInfo. Because reserved is an IntPtr, that size differs between 32-bit and
    ''' 64-bit processes.
    ''' </summary>
    Structure SP_DEVINFO_DATA
        Public cbSize As UInteger
        Public classGuid As Guid
        Public devInst As UInteger
        Public reserved As IntPtr
    End Structure

    ''' <summary>
    ''' Values are passed as the Property argument of SetupDiGetDeviceRegistryProperty; within this
    ''' class only SPDRP_DEVICEDESC is read.
    ''' </summary>
    Enum DeviceRegistryValueNames
        SPDRP_DEVICEDESC = 0
        SPDRP_HARDWAREID = 1
        SPDRP_COMPATIBLEIDS = 2
        SPDRP_SERVICE = 4
        SPDRP_CLASS = 7
        SPDRP_CLASSGUID = 8
        SPDRP_DRIVER = 9
        SPDRP_CONFIGFLAGS = 10
        SPDRP_MFG = 11
        SPDRP_FRIENDLYNAME = 12
        SPDRP_LOCATION_INFORMATION = 13
        SPDRP_PHYSICAL_DEVICE_OBJECT_NAME = 14
        SPDRP_CAPABILITIES = 15
        SPDRP_UI_NUMBER = 16
        SPDRP_UPPERFILTERS = 17
        SPDRP_LOWERFILTERS = 18
        SPDRP_BUSTYPEGUID = 19    ' // GUID
        SPDRP_LEGACYBUSTYPE = 20
        SPDRP_BUSNUMBER = 21
        SPDRP_ENUMERATOR_NAME = 22
        SPDRP_SECURITY = 23          ' // DWORD
        SPDRP_SECURITY_SDS = 24      ' // string (SDDL format)
        SPDRP_DEVTYPE = 25           ' // DWORD
        SPDRP_EXCLUSIVE = 26         ' // DWORD
        SPDRP_CHARACTERISTICS = 27   ' // DWORD
        SPDRP_ADDRESS = 28           ' // DWORD
        SPDRP_UI_NUMBER_DESC_FORMAT = 29 ' // DWORD
        SPDRP_DEVICE_POWER_DATA = 30 ' // CM_POWER_DATA
        SPDRP_REMOVAL_POLICY = 31    ' // DWORD
        SPDRP_REMOVAL_POLICY_HW_DEFAULT = 32 ' // DWORD
        SPDRP_REMOVAL_POLICY_OVERRIDE = 33 ' // DWORD
        SPDRP_INSTALL_STATE = 34     ' // DWORD
        SPDRP_LOCATION_PATHS = 35    ' // string
    End Enum

    ' Structures
    Structure DEVPROPKEY

        Public fmtid As Guid

        Public pid As UInt32

    End Structure

    Private Shared DEVPKEY_Device_DeviceDesc As DEVPROPKEY

    Private Shared DEVPKEY_Device_HardwareIds As DEVPROPKEY

    ' Methods

    <System.Runtime.InteropServices.DllImport("setupapi.dll", _
        CharSet:=System.Runtime.InteropServices.CharSet.Ansi, _
        SetLastError:=True)> _
    Private Shared Function SetupDiGetClassDevsW( _
        ByRef ClassGuid As Guid, _
        <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef Enumerator As String, _
        parent As IntPtr, _
        flags As UInt32 _
    ) As IntPtr

    End Function

    <System.Runtime.InteropServices.DllImport("setupapi.dll", _
        CharSet:=System.Runtime.InteropServices.CharSet.Ansi, _
        SetLastError:=True)> _
    Private Shared Function SetupDiDestroyDeviceInfoList( _
        ByVal handle As IntPtr _
    ) As Boolean

    End Function

    <System.Runtime.InteropServices.DllImport("setupapi.dll", _
        CharSet:=System.Runtime.InteropServices.CharSet.Ansi, _
        SetLastError:=True)> _
    Private Shared Function SetupDiEnumDeviceInfo( _
        ByVal deviceInfoSet As IntPtr, _
        ByVal memberIndex As UInt32, _
        ByRef deviceInfoData As SP_DEVINFO_DATA _
    ) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImport("setupapi.dll", SetLastError:=True)> _
    Public Shared Function SetupDiSetClassInstallParams(ByVal deviceInfoSet As IntPtr, _
                                                    ByRef deviceInfoData As SP_DEVINFO_DATA, _
                                                    ByRef classInstallParams As SP_PROPCHANGE_PARAMS, _
                                                    ByVal ClassInstallParamsSize As UInt32) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImport("setupapi.dll", _
        CharSet:=System.Runtime.InteropServices.CharSet.Ansi, _
        SetLastError:=True)> _
   Private Shared Function SetupDiChangeState( _
       ByVal deviceInfoSet As IntPtr, _
       ByRef deviceInfoData As SP_DEVINFO_DATA _
   ) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImport("setupapi.dll", _
        CharSet:=System.Runtime.InteropServices.CharSet.Ansi, _
        SetLastError:=True)> _
    Private Shared Function SetupDiGetDevicePropertyW( _
        ByVal deviceInfoSet As IntPtr, _
        ByRef DeviceInfoData As SP_DEVINFO_DATA, _
        ByRef propertyKey As DEVPROPKEY, _
        ByRef propertyType As UInt32, _
        ByVal propertyBuffer As IntPtr, _
        ByVal propertyBufferSize As UInt32, _
        ByRef requiredSize As UInt32, _
        ByVal flags As UInt32 _
    ) As Boolean

    End Function

    ''' <summary>
    ''' Declare Auto lets the runtime choose the ANSI or Unicode entry point. The StringBuilder
    ''' receives the ID, and RequiredSize reports the length needed when the buffer is too small.
    ''' </summary>
    Private Declare Auto Function SetupDiGetDeviceInstanceId Lib "setupapi.dll" (ByVal DeviceInfoSet As IntPtr, _
                                                                                ByRef DeviceInfoData As SP_DEVINFO_DATA, _
                                                                                ByVal DeviceInstanceId As System.Text.StringBuilder, _
                                                                                ByVal DeviceInstanceIdSize As Integer, _
                                                                                ByRef RequiredSize As Integer) As Boolean

    ''' <summary>
    ''' The StringBuilder receives the property text, and RequiredSize reports the size needed when
    ''' the buffer is too small.
    ''' </summary>
    Private Declare Auto Function SetupDiGetDeviceRegistryProperty Lib "setupapi.dll" (ByVal DeviceInfoSet As IntPtr, _
                                                                                      ByRef DeviceInfoData As SP_DEVINFO_DATA, _
                                                                                      ByVal [Property] As UInt32, _
                                                                                      ByRef PropertyRegDataType As UInt32, _
                                                                                      ByVal PropertyBuffer As System.Text.StringBuilder, _
                                                                                      ByVal PropertyBufferSize As UInt32, _
                                                                                      ByRef RequiredSize As UInt32) As Boolean

    ''' <summary>
    ''' Returns a status text rather than a Boolean. A device that is not found yields a message,
    ''' while a failing setup call surfaces as the ApplicationException raised by CheckError.
    ''' </summary>
    Public Shared Function DisableDevice(ByVal Filter As String, ByVal Mode As Mode, ByVal disable As Boolean) As String

        Dim result As String = ""
        Dim h As IntPtr = IntPtr.Zero
        Dim guid As Guid = Guid.Empty

        Try
            ' An empty class GUID with DIGCF_ALLCLASSES requests devices of every setup class; no
            ' enumerator string or parent window is given.
            h = SetupDiGetClassDevsW(guid, Nothing, System.IntPtr.Zero, DIGCF_ALLCLASSES)

            ' CheckError reads the last Win32 error, so it has to run right after the call it
            ' checks, with no other platform call in between.
            CheckError("SetupDiGetClassDevs")

            Dim did As New SP_DEVINFO_DATA()
            ' cbSize is set only once, because the same structure is reused and overwritten for
            ' every index in the loop.
            did.cbSize = Runtime.InteropServices.Marshal.SizeOf(did)

            Dim found As Boolean = False

            Dim memberindex As UInt32 = 0

            While True

                Dim id As String = ""
                ' The Boolean result is ignored. The loop ends when the last error equals
                ' ERROR_NO_MORE_ITEMS, and any other nonzero error throws in CheckError.
                SetupDiEnumDeviceInfo(h, memberindex, did)
                If Marshal.GetLastWin32Error() = ERROR_NO_MORE_ITEMS Then Exit While
                CheckError("SetupDiEnumDeviceInfo")

                If Mode = Mode.ByInstanceId Then

                    id = GetDeviceInstanceId(h, did)

                ElseIf Mode = Mode.ByName Then

                    id = GetStringPropertyForDevice(h, did, DeviceRegistryValueNames.SPDRP_DEVICEDESC)

                End If

                ' Both readers return buff.ToString(), so id is a string in both modes.
                If id IsNot Nothing Then
                    ' Both sides are trimmed and lowered before a prefix test. For example, the
                    ' filter " USB " matches the description "usb Root Hub". A filter that trims
                    ' to empty matches the first device, since every string starts with "".
                    If id.Trim.ToLower.StartsWith(Filter.Trim.ToLower) Then
                        found = True
                        Exit While
                    End If
                End If

                ' The index advances only when there is no match. After Exit While, did still
                ' describes the matched device, which the install-parameter calls below rely on.
                memberindex += 1

            End While

            If found Then

                Dim header As New SP_CLASSINSTALL_HEADER()
                header.cbSize = Runtime.InteropServices.Marshal.SizeOf(header)
                ' DIF_PROPERTYCHANGE marks these parameters as a request to change device state.
                header.InstallFunction = DIF_PROPERTYCHANGE

                Dim props As New SP_PROPCHANGE_PARAMS()
                props.ClassInstallHeader = header

                If disable Then
                    props.StateChange = DICS_DISABLE
                Else
                    props.StateChange = DICS_ENABLE
                End If

                ' Global scope applies the state change to the device as a whole rather than to
                ' one hardware profile, so HwProfile is left at 0.
                props.Scope = DICS_FLAG_GLOBAL
                props.HwProfile = 0

                ' The parameters have to be attached to this set and element first, because
                ' SetupDiChangeState reads them to carry out the enable or disable.
                SetupDiSetClassInstallParams(h, did, props, Runtime.InteropServices.Marshal.SizeOf(props))

                CheckError("SetupDiSetClassInstallParams")

                SetupDiChangeState(h, did)

                CheckError("SetupDiChangeState")

                ' The message only reports that no error was raised; it does not read back the
                ' device's new state.
                If disable Then
                    result &= Filter & ": disabled called without error."
                Else
                    result &= Filter & ": enabled called without error."
                End If

            Else
                result &= Filter & " not found in devices."
            End If

        Finally

            ' If h is still Zero, the handle was never assigned, so there is no list to destroy.
            If h <> System.IntPtr.Zero Then

                SetupDiDestroyDeviceInfoList(h)

            End If

        End Try

        Return result

    End Function


    ''' <summary>
    ''' Starts with a buffer of 1024 characters. If the first call fails with
    ''' ERROR_INSUFFICIENT_BUFFER, the capacity is raised to the reported required size and the call
    ''' is made once more. Any other failure returns whatever the builder holds, which is "" for a
    ''' fresh builder.
    ''' </summary>
    Private Shared Function GetStringPropertyForDevice(ByVal info As IntPtr, ByVal devdata As SP_DEVINFO_DATA, ByVal propId As UInt32) As String

        Dim size As Int16 = 1024
        Dim buff As New System.Text.StringBuilder(size)
        Dim propType As UInt32
        Dim propSize As Int32 = 0

        ' AndAlso reads the last error only when the call has returned False, so a successful
        ' first read skips the retry.
        If Not SetupDiGetDeviceRegistryProperty(info, devdata, propId, propType, buff, CType(buff.Capacity, UInt32), propSize) AndAlso Marshal.GetLastWin32Error() = ERROR_INSUFFICIENT_BUFFER Then
            buff.Capacity = propSize
            SetupDiGetDeviceRegistryProperty(info, devdata, propId, propType, buff, CType(buff.Capacity, UInt32), propSize)
        End If

        Return buff.ToString()

    End Function

    ''' <summary>
    ''' Uses the same grow-and-retry pattern as GetStringPropertyForDevice, here for the device
    ''' instance ID of the given element.
    ''' </summary>
    Private Shared Function GetDeviceInstanceId(ByVal info As IntPtr, ByVal devdata As SP_DEVINFO_DATA) As String

        Dim size As Int16 = 1024
        Dim buff As New System.Text.StringBuilder(size)
        Dim propSize As Int32 = 0

        If Not SetupDiGetDeviceInstanceId(info, devdata, buff, buff.Capacity, propSize) AndAlso Marshal.GetLastWin32Error() = ERROR_INSUFFICIENT_BUFFER Then
            buff.Capacity = propSize
            SetupDiGetDeviceInstanceId(info, devdata, buff, buff.Capacity, propSize)
        End If

        Return buff.ToString()

    End Function

    ''' <summary>
    ''' With the default lasterror of -1, the code reads Marshal.GetLastWin32Error; any other
    ''' argument is used as given. A zero error returns quietly. A nonzero error is shown in hex, so
    ''' ERROR_ELEMENT_NOT_FOUND (1168) appears as "Code 490", together with the name of the failing
    ''' call.
    ''' </summary>
    Private Shared Sub CheckError(message As String, Optional ByVal lasterror As Integer = -1)

        Dim [error] As Integer

        If lasterror = -1 Then
            [error] = Marshal.GetLastWin32Error()
        Else
            [error] = lasterror
        End If

        If [error] <> 0 Then

            Throw New System.ApplicationException(String.Format("Disable Device Method 2 Failed. " _
                                              + vbLf + "Error: (Code {0})" _
                                              + vbLf + "From: {1}", CUInt([error]).ToString("X"), message))
        End If

    End Sub

End Class
