' Sets a Windows 10 or later machine to fixed display, device and service settings, then restarts
' it when a change needs one. Main reads the first command-line argument to pick a mode, loads
' log4net settings from log4net.xml beside the executable, and reads the machine model from WMI.
' All work is skipped if LastReboot.Txt records a reboot within the last hour. Depending on mode,
' it then adjusts tablet devices, sets resolution and rotation through ScreenProperties, stops the
' on-screen keyboard service through ServiceProperties, and checks a sound driver version on one
' model family. Any step can set a shared reboot flag; when it is set, the current time is written
' to LastReboot.Txt and the machine restarts at once.
Imports log4net

Module Reseter

    ''' <summary>
    ''' Starts as a logger named after the module, but Main replaces it with a mode-named logger
    ''' whenever a first argument is given, so log entries show which mode produced them.
    ''' </summary>
    Private _Log As ILog = LogManager.GetLogger(GetType(Reseter))


    ''' <summary>
    ''' Runs each step in a fixed order: device changes, then screen settings, then the keyboard
    ''' service, then the sound driver check. Later steps can rely on the accelerometers already
    ''' being disabled and the screen already rotated, and the single reboot decision comes only
    ''' after every step has had its chance to set the flag.
    ''' </summary>
    Public Sub Main()

        '*****************************************************************************
        'Possible modes
        '-Screen:       Resolution and Rotation
        '-Service:      OnScreen Keyboard
        '-All:          All of the Above.
        '*****************************************************************************
        Dim RunningMode As RunMode = RunMode.All

        ' Counts arguments so that only index 1 is examined; index 0 of GetCommandLineArgs is the
        ' program path itself.
        Dim i As Long
        For Each sArg As String In Environment.GetCommandLineArgs()

            ' Only the first real argument chooses the mode, and any later ones are ignored. With
            ' no argument, the mode stays All and the default logger is kept; an unrecognised
            ' argument also gives All, but under the "All Mode" logger.
            If i = 1 Then

                Select Case sArg.ToUpper

                    Case "-SCREEN"
                        RunningMode = RunMode.ScreenUpdate
                        _Log = LogManager.GetLogger("Screen Mode")

                    Case "-SERVICE"
                        RunningMode = RunMode.ServicesAndDevices
                        _Log = LogManager.GetLogger("Service Mode")

                    Case Else
                        RunningMode = RunMode.All
                        _Log = LogManager.GetLogger("All Mode")

                End Select


            End If
            i += 1
        Next

        Dim log4NetXmlFilePath As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "log4net.xml")

        ' Configuration is loaded only after the logger has been picked and before anything is
        ' logged, so the first message already goes to the configured appenders.
        log4net.Config.XmlConfigurator.Configure(New IO.FileInfo(log4NetXmlFilePath))

        _Log.Info("Starting Kiosk Settings")


        Try
            Dim sSystemMan As String = String.Empty
            Dim sModel As String = String.Empty
            Dim SystemType As String = String.Empty
            Dim bIsTablet As Boolean = False
            Dim sPnPDeviceID As String = String.Empty
            Dim sConfigManagerErrorCode As String = String.Empty

            ' If the query returned several rows, the values from the last row would remain. A
            ' missing property makes ToString throw, which the outer Catch logs, and the run then
            ' ends without any changes.
            Dim mosCompInfo As New Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
            For Each InfoItem As Management.ManagementBaseObject In mosCompInfo.Get

                sSystemMan = InfoItem.Item("manufacturer").ToString
                sModel = InfoItem.Item("model").ToString
                SystemType = InfoItem.Item("systemtype").ToString

            Next

            _Log.Info("OS Version: : " & Environment.OSVersion.Version.ToString)

            ' Older major versions skip everything and only log that no check is needed.
            If Environment.OSVersion.Version.Major >= 10 Then

                'file to store last reset
                Dim sInstalledFile As String


                sInstalledFile = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LastReboot.Txt")

                Dim dInstalled As DateTime = DateTime.MinValue
                ' A missing file, or a first line that TryParse cannot read, leaves dInstalled at
                ' MinValue, so the run goes ahead.
                If IO.File.Exists(sInstalledFile) = True Then
                    Using file As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(sInstalledFile)

                        Dim line As String = file.ReadLine()

                        DateTime.TryParse(line, dInstalled)

                    End Using
                Else
                    dInstalled = DateTime.MinValue
                End If

                ' This guard stops a reboot loop. For example, if the file holds 10:15 and it is
                ' now 10:50, the cut-off is 9:50; 10:15 is not earlier than that, so the run is
                ' skipped. At 11:20 the cut-off is 10:20, so the run proceeds.
                If dInstalled < DateTime.Now.AddHours(-1) Then
                    Dim bNeedsReboot As Boolean = False

                    'We need to reboot to get the new drivers to install, before we can modify the screen resolution
                    Dim sResolutionChangeError As String = String.Empty

                    ' IsTablet only checks battery status, so a tablet on external power with no
                    ' reported battery skips this whole device block.
                    If IsTablet() = True Then
                        'Wake up, then disable accelometer
                        Try
                            'on start-up, only reconfig the device at start-up, not while the application is just being updated
                            If RunningMode = RunMode.All Then

                                _Log.Info("Changing res/rotation before disablibing Acclerometer")
                                ' In All mode, rotation is set to 270 here, before the
                                ' accelerometers are disabled further down. The second screen pass
                                ' after this block then usually finds nothing left to change.
                                Dim newOrientation As ScreenProperties.OrientationEnum = ScreenProperties.OrientationEnum.DMDO_270
                                ' The error text is read back from sResolutionChangeError after
                                ' the call and is logged only for the error and exception results.
                                Dim changeResult As ScreenProperties.ChangeResults = ScreenProperties.ChangeSettings(1024, 768, newOrientation, 1, sResolutionChangeError)
                                Select Case changeResult
                                    Case ScreenProperties.ChangeResults.SuccessNoAction
                                        _Log.Info("Screen settings already in desired settings.")
                                    Case ScreenProperties.ChangeResults.Success
                                        bIsTablet = True
                                        _Log.Info("Screen settings changed.")
                                    Case ScreenProperties.ChangeResults.SuccessRebootRequired
                                        bNeedsReboot = True
                                        bIsTablet = True
                                        _Log.Info("Screen settings changed, needs reboot.")
                                    Case ScreenProperties.ChangeResults.ErrorNoChange, ScreenProperties.ChangeResults.ErrorModeInvalid
                                        _Log.Error("An error was encountred while trying to change : " & sResolutionChangeError)
                                    Case ScreenProperties.ChangeResults.Exception
                                        _Log.Error("Exeption encountred : " & sResolutionChangeError)
                                    Case Else
                                        _Log.Error("Unknown Change Result : " & System.Enum.GetName(GetType(ScreenProperties.ChangeResults), changeResult))
                                End Select

                            End If

                            Select Case RunningMode
                                Case RunMode.All, RunMode.ServicesAndDevices

                                    _Log.Info("Disabling Tablet Devices")
                                    _Log.Info("Tablet is a " & sModel)

                                    If sModel.ToUpper.Contains("") Then


                                        If sModel.StartsWith("IVIEW OPTIMUS-C") Then
                                            ' For the model prefix checked here, the camera is
                                            ' targeted by its fixed instance ID; every other model
                                            ' is targeted by device name. The third argument True
                                            ' disables the device, and False enables it, as used a
                                            ' few lines below.
                                            _Log.Info(DeviceProperties.DisableDevice("ACPI\OVTI2680\2", DeviceProperties.Mode.ByInstanceId, True))

                                        Else
                                            _Log.Info(DeviceProperties.DisableDevice("Camera Sensor Unicam ov2680", DeviceProperties.Mode.ByName, True))

                                        End If
                                        ' An inner Try keeps a failure in the camera balancing
                                        ' from skipping the accelerometer disabling that follows
                                        ' it.
                                        Try
                                            If sModel.StartsWith("IVIEW OPTIMUS-C-8001") Then

                                                Dim CameraList As New List(Of Device)

                                                _Log.Info("Enable both cameras")
                                                ' Both cameras are enabled first so that the status
                                                ' read below reflects whether each one can start,
                                                ' not whether it was disabled on an earlier run.
                                                _Log.Info(DeviceProperties.DisableDevice("ACPI\OVTI2680\1", DeviceProperties.Mode.ByInstanceId, False))
                                                _Log.Info(DeviceProperties.DisableDevice("ACPI\OVTI2680\2", DeviceProperties.Mode.ByInstanceId, False))

                                                'Disable one Camera
                                                Dim moCameras As New Management.ManagementObjectSearcher("SELECT * FROM Win32_PnPEntity where description like 'Camera Sensor Unicam%'")
                                                ' The WMI query only runs when Get is called, so
                                                ' this pause gives the two enable requests time to
                                                ' take effect before status is read.
                                                System.Threading.Thread.Sleep(5000)
                                                For Each aItem As Management.ManagementBaseObject In moCameras.Get
                                                    sPnPDeviceID = aItem.Item("PNPDeviceID").ToString
                                                    sConfigManagerErrorCode = aItem.Item("ConfigManagerErrorCode").ToString
                                                    _Log.Info("PNPDeviceID: " & sPnPDeviceID)
                                                    _Log.Info("ConfigManagerErrorCode: " & sConfigManagerErrorCode)

                                                    CameraList.Add(New Device With {.PNPDeviceID = sPnPDeviceID, .ConfigManagerErrorCode = sConfigManagerErrorCode})

                                                    ' The code is held as a string, and VB converts it
                                                    ' to a number for this comparison. A non-numeric
                                                    ' value would throw, and the inner Catch would log
                                                    ' it. A camera reporting 10 is disabled, and every
                                                    ' other camera is enabled.
                                                    If sConfigManagerErrorCode = 10 Then
                                                        _Log.Info("ConfigManagerErrorCode == 10, so DISABLE " & sPnPDeviceID & " camera")
                                                        _Log.Info(DeviceProperties.DisableDevice(sPnPDeviceID, DeviceProperties.Mode.ByInstanceId, True))
                                                    Else
                                                        _Log.Info("ConfigManagerErrorCode != 10, so ENABLE " & sPnPDeviceID & " camera")
                                                        _Log.Info(DeviceProperties.DisableDevice(sPnPDeviceID, DeviceProperties.Mode.ByInstanceId, False))
                                                    End If
                                                Next

                                                ' CameraList holds the codes as they were returned
                                                ' by the query, before the enable and disable calls
                                                ' in the loop, so both counts describe the state at
                                                ' query time.
                                                If CameraList.Where(Function(D) D.ConfigManagerErrorCode = 10).Count > 1 Then
                                                    _Log.Error("ERROR: More than 1 camera failed to power on")
                                                End If

                                                ' For example, if both cameras report 0, the count
                                                ' is 2, and the second instance ID is disabled so
                                                ' that only one camera stays active. If one reports
                                                ' 10, at most one reports 0, and nothing more
                                                ' happens here.
                                                If CameraList.Where(Function(D) D.ConfigManagerErrorCode = 0).Count > 1 Then
                                                    'if none were disabled then disable ACPI\OVTI2680\2 camera
                                                    _Log.Info("More than 1 camera has Power, disabling ACPI\OVTI2680\2 camera")
                                                    _Log.Info(DeviceProperties.DisableDevice("ACPI\OVTI2680\2", DeviceProperties.Mode.ByInstanceId, True))
                                                End If

                                            End If


                                        Catch ex As Exception
                                            _Log.Error("ERROR OCCURED in Model.StartsWith IVIEW OPTIMUS-C-8001: " & ex.StackTrace)
                                        End Try


                                        ' The three accelerometer drivers are all disabled by name
                                        ' in turn, whatever the model. Each call's result is
                                        ' logged, so the log shows the outcome for every name.
                                        _Log.Info(DeviceProperties.DisableDevice("BMA2x2 (BMA250E BMA255 BMA222E BMA280)", DeviceProperties.Mode.ByName, True))
                                        _Log.Info(DeviceProperties.DisableDevice("Kionix KXCJ9", DeviceProperties.Mode.ByName, True))
                                        _Log.Info(DeviceProperties.DisableDevice("Bosch Accelerometer", DeviceProperties.Mode.ByName, True))
                                    End If


                            End Select
                        Catch ex As Exception
                            _Log.Info("Error disabling Devices :" & ex.ToString)
                        End Try
                    End If

                    ' This pass runs on every machine in All or ScreenUpdate mode. A machine that
                    ' is not a tablet keeps its current orientation but still gets the 1024 by 768
                    ' resolution.
                    Select Case RunningMode
                        Case RunMode.All, RunMode.ScreenUpdate
                            _Log.Info("Making sure screen setting are correct.")

                            Dim newOrientation As ScreenProperties.OrientationEnum
                            If IsTablet() = True Then
                                _Log.Info("Tablet - so adding Rotation of 270.")
                                newOrientation = ScreenProperties.OrientationEnum.DMDO_270
                            Else
                                newOrientation = ScreenProperties.OrientationEnum.DoNotChange
                            End If

                            Dim changeResult As ScreenProperties.ChangeResults = ScreenProperties.ChangeSettings(1024, 768, newOrientation, 1, sResolutionChangeError)
                            Select Case changeResult
                                Case ScreenProperties.ChangeResults.SuccessNoAction
                                    'No reboot required.
                                    _Log.Info("Screen settings already in desired settings.")
                                Case ScreenProperties.ChangeResults.Success
                                    bIsTablet = True
                                    _Log.Info("Screen settings changed.")

                                    ' In ScreenUpdate mode, a plain Success also triggers a
                                    ' reboot. In All mode, only SuccessRebootRequired sets the
                                    ' flag here.
                                    If RunningMode = RunMode.ScreenUpdate Then
                                        bNeedsReboot = True
                                        _Log.Info("Marking for reboot.")
                                    End If

                                Case ScreenProperties.ChangeResults.SuccessRebootRequired
                                    bNeedsReboot = True
                                    bIsTablet = True
                                    _Log.Info("Screen settings changed, needs reboot.")
                                Case ScreenProperties.ChangeResults.ErrorNoChange, ScreenProperties.ChangeResults.ErrorModeInvalid
                                    _Log.Error("An error was encountred while trying to change : " & sResolutionChangeError)
                                Case ScreenProperties.ChangeResults.Exception
                                    _Log.Error("Exeption encountred : " & sResolutionChangeError)
                                Case Else
                                    _Log.Error("Unknown Change Result : " & System.Enum.GetName(GetType(ScreenProperties.ChangeResults), changeResult))
                            End Select
                    End Select


                    Select Case RunningMode
                        Case RunMode.All, RunMode.ServicesAndDevices
                            _Log.Info("Checking for the Onscreen Keyboard Service")

                            ' Cleared so that an earlier screen error is not reported as the
                            ' keyboard service error.
                            sResolutionChangeError = String.Empty
                            ' Results without a Case branch here are neither logged nor acted on,
                            ' and this step never sets the reboot flag.
                            Select Case ServiceProperties.StopDisabletService("TabletInputService", sResolutionChangeError)
                                Case ServiceProperties.StopServicesResults.AlreadyStoppedAndDisabled
                                    'No reboot required.
                                    _Log.Info("OnScreen Keyboard service already disabled.")

                                Case ServiceProperties.StopServicesResults.Stopped, ServiceProperties.StopServicesResults.Disabled
                                    bIsTablet = True
                                    _Log.Info("Onscreen keyboard stopped and/or disabled.")

                                Case ServiceProperties.StopServicesResults.Exception
                                    _Log.Info("OnScreen Keyboard error : " & sResolutionChangeError)
                            End Select
                    End Select


                    Select Case RunningMode
                        Case RunMode.All, RunMode.ServicesAndDevices
                            Try
                                ' The upper-cased model is compared here, unlike the
                                ' case-sensitive StartsWith checks in the device block.
                                If sModel.ToUpper.StartsWith("IVIEW OPTIMUS-C") Then

                                    _Log.Info("Check Optimus-C for correct version of sound driver start")


                                    Try
                                        _Log.Info("Checking the audio driver for the iView Optimus-C series")

                                        Using viOptimusCsoundDriver As New Management.ManagementObjectSearcher("Select * from Win32_PnPSignedDriver where DeviceName = 'Intel SST Audio Device (WDM)'")

                                            Using results = viOptimusCsoundDriver.Get()
                                                ' When no matching driver is found, nothing is
                                                ' logged and nothing is run. When there are several
                                                ' matches, only the first is checked.
                                                If results.Count > 0 Then
                                                    Dim driver = results.Cast(Of Management.ManagementBaseObject)().First()

                                                    _Log.Info("Version " & driver("DriverVersion").ToString & " Intel SST Audio Device (WDM) of  found.")

                                                    ' An exact string match; any other version string
                                                    ' leads to running the batch file.
                                                    If driver("DriverVersion").ToString = "604.10135.7777.2109" Then
                                                        _Log.Info("Intel SST Audio Device (WDM) is the correct version : " & driver("DriverVersion").ToString)
                                                    Else

                                                        _Log.Info("Intel SST Audio Device (WDM) expecting version 604.10135.7777.2109 found version : " & driver("DriverVersion").ToString & ".")

                                                        _Log.Info("Running kiosklock.")
                                                        Dim workingFolder As String = "c:\install\"
                                                        Dim kioskLockFile As New System.IO.FileInfo(IO.Path.Combine(workingFolder, "KioskLock.bat"))
                                                        If kioskLockFile.Exists Then
                                                            Dim startInfo As ProcessStartInfo
                                                            Dim process As Process
                                                            startInfo = New ProcessStartInfo()
                                                            ' GetDirectoryName on a path ending in a separator
                                                            ' returns the folder itself without the trailing
                                                            ' separator.
                                                            startInfo.WorkingDirectory = System.IO.Path.GetDirectoryName(workingFolder)
                                                            startInfo.FileName = System.IO.Path.Combine(workingFolder, "KioskLock.bat")
                                                            startInfo.CreateNoWindow = True
                                                            process = New Process()
                                                            process.StartInfo = startInfo
                                                            process.Start()
                                                            ' Waits at most 600000 ms, that is ten minutes. The
                                                            ' reboot flag below is set whether or not the batch
                                                            ' file finished in time, and its exit code is not
                                                            ' checked.
                                                            process.WaitForExit(600000)      ' Waits here for the process to exit.

                                                            bNeedsReboot = True

                                                        Else
                                                            ' The throw is caught by the Catch just below and
                                                            ' logged as an error, so no reboot is flagged for a
                                                            ' missing batch file.
                                                            Throw New Exception("Kiosk Lock not found - " & kioskLockFile.FullName)
                                                        End If
                                                    End If
                                                End If

                                            End Using
                                        End Using
                                    Catch ex As Exception
                                        _Log.Error("Exception occured while trying to update sound driver.", ex)
                                    End Try

                                End If

                            Catch ex As Exception
                                _Log.Info("Error checking sound driver version.", ex)
                            Finally
                                _Log.Info("Check Optimus-C for correct version of sound driver end")
                            End Try
                    End Select

                    If bIsTablet Then
                    End If

                    ' Each flag-setting path above leads here. The timestamp is written before the
                    ' restart so that the one-hour guard skips the run that follows the reboot.
                    If bNeedsReboot = True Then
                        _Log.Info("Reboot required.")

                        ' Write a new file 
                        Using NewFile As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(sInstalledFile, False)
                            ' Written with the current culture's format, which is the same format
                            ' TryParse uses when the file is read back.
                            NewFile.WriteLine(DateTime.Now.ToString())
                            NewFile.Close()
                        End Using

                        ' Restarts immediately with no delay; any code after this call races the
                        ' shutdown.
                        Shell("Shutdown -r -t 0", AppWinStyle.MinimizedFocus)
                    End If


                Else
                    _Log.Info("Already rebooted in the last hour, skipping.")
                End If

            Else
                _Log.Info("OS Version Does not need to be checked.")

            End If

        Catch ex As Exception
            ' Any exception that no inner Try catches ends the run at that point, so no later step
            ' and no reboot happens.
            _Log.Error("Error Encountered :", ex)

        Finally

            ' Marks the end of each run in the log, whether or not it succeeded.
            _Log.Info("---------------------------------------------------------------------------------------")
        End Try

    End Sub


    ''' <summary>
    ''' Returns False only when Windows reports no system battery. Every other status, including
    ''' Unknown and combined flag values such as High plus Charging, returns True. The
    ''' case-insensitive compare works on the enum's name text.
    ''' </summary>
    Private Function IsTablet() As Boolean
        'PortableComputer = power from battery
        'NoSystemBattery = could be tablet power through external source, so tablet likely not in tablet form
        'Unknown = tablet form
        Dim CurrentPowerStatus As PowerStatus = SystemInformation.PowerStatus
        Dim sPowerStatus As String = CurrentPowerStatus.BatteryChargeStatus.ToString
        If sPowerStatus.ToUpper = "NoSystemBattery".ToUpper Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' All is the default when no first argument is given.
    ''' </summary>
    Public Enum RunMode
        All
        ScreenUpdate
        ServicesAndDevices
    End Enum

    ''' <summary>
    ''' Holds one camera row from the WMI query so that the number of cameras failing or working can
    ''' be counted after the loop. The error code stays a string and is converted to a number
    ''' wherever it is compared with 10 or 0.
    ''' </summary>
    Public Class Device

        Public PNPDeviceID As String
        Public ConfigManagerErrorCode As String
    End Class

End Module
