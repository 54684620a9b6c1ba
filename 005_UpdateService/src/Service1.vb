Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.IO
Imports System.Threading
Imports log4net
Imports System.Timers
Imports System.Data
Imports libUpdate
Imports System.Runtime.InteropServices
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Configuration
Imports UpdateService.SoftwareUpdateService.SoftwareUpdateServiceClient
Imports System.Security.Permissions

Public Class Service1

#Region "Declarations"

    ''' <summary>
    ''' Logger assigned in OnStart before any timer is started, so every Elapsed handler can use it;
    ''' writes go to whatever XmlConfigurator loaded from the app config.
    ''' </summary>
    Public _log As ILog

    ''' <summary>
    ''' The single service object handed to the WCF host; its ForceUpdate event is what lets a
    ''' remote caller trigger ForcedUpdate.
    ''' </summary>
    Private svcUpdateService As New UpdateServiceWCF

    ''' <summary>
    ''' Staging folder for a downloaded update. It is emptied and refilled on the InitialCallOnBoot
    ''' step, and later steps look here for md5.txt, PreUpdateScript.bat and PostUpdateScript.bat,
    ''' so those steps rely on this folder being left untouched between ticks.
    ''' </summary>
    Private Const KioskTempPath As String = "C:\install\temp"

    ''' <summary>
    ''' Intervals in milliseconds: 30000 ms is 30 s, 300000 ms is 5 min, 3600000 ms is 1 h, 10000 ms
    ''' is 10 s.
    ''' </summary>
    Private Const ThirtySeconds As Integer = 30000
    Private Const FiveMinutes As Integer = 300000
    Private Const OneHour As Integer = 3600000
    Private Const TenSeconds As Integer = 10000

    ''' <summary>
    ''' Drives the update state machine; its interval is switched between ThirtySeconds while an
    ''' operation is in progress and FiveMinutes once the server reports nothing to do.
    ''' </summary>
    Private WithEvents timUpdateTimer As New System.Timers.Timer(ThirtySeconds)
    Private WithEvents timTabletCheck As New System.Timers.Timer(60000)
    Private WithEvents timMonitorController As New System.Timers.Timer(60000)
    Private WithEvents timCharging As New System.Timers.Timer(5000)
    Private WithEvents timWCFServiceTimer As New System.Timers.Timer(TenSeconds)
    ''' <summary>
    ''' Polls every second so a pending forced update starts promptly; the tick only acts while
    ''' _ForcedUpdate is set.
    ''' </summary>
    Private WithEvents timForcedUpdate As New System.Timers.Timer(1000)
    Private WithEvents timRepairFiles As New System.Timers.Timer(60000)
    Private WithEvents timCheckForExplorer As New System.Timers.Timer(ThirtySeconds)
    Private Configuration As Config
    Private FileVersion As String
    Private Identifier As String
    ''' <summary>
    ''' Copy of the operation the server reported on the most recent tick; the Select in the update
    ''' tick branches on it.
    ''' </summary>
    Private LastCompletedOperation As UpdateStatus
    ''' <summary>
    ''' Guard against overlapping update ticks, since System.Timers.Timer raises Elapsed on pool
    ''' threads and ForcedUpdate can call the tick directly; it is set on entry and cleared in the
    ''' Finally.
    ''' </summary>
    Private ProcessingTask As Boolean = False
    Private IsTablet As Boolean = False
    Private MonitorsOff As Boolean = False
    Private CheckingForUpdate As Boolean = False
    Private SleepEnabled As Boolean = False
    ''' <summary>
    ''' Counts failed update steps; SendStatusUpdate resets it on success, and once it reaches 3 the
    ''' update tick reports UpdateFailed to the server.
    ''' </summary>
    Private FailedAttempts As Integer = 0
    ''' <summary>
    ''' Shared so the static properties below can read and change them without an instance.
    ''' </summary>
    Private Shared _UpdateFinished As Boolean = True
    Private Shared _ForcedUpdate As Boolean = False

    Private ReadOnly Property KioskLockSuccess As Boolean
        Get
            ' The presence of this marker file, not its content, decides whether the
            ' UpdateSoftware step is treated as successful.
            Return IO.File.Exists("C:\install\PostUpdateSuccess.txt")
        End Get
    End Property

    Public Shared Property blnForcedUpdate As Boolean
        Get
            Return _ForcedUpdate
        End Get
        Set(ByVal value As Boolean)
            ' Raising the flag also marks the update as unfinished; clearing it leaves
            ' UpdateFinished unchanged, so only the idle branch of the update tick sets both back.
            If value = True Then _UpdateFinished = False
            _ForcedUpdate = value
        End Set
    End Property

    Public Shared Property UpdateFinished As Boolean
        Get
            Return _UpdateFinished
        End Get
        Set(ByVal value As Boolean)
            _UpdateFinished = value
        End Set
    End Property

#End Region

#Region " Windows Service Methods "

    ''' <summary>
    ''' Required for Windows Services
    ''' </summary>
    ''' <param name="args"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnStart(ByVal args() As String)
        ' Logging is configured first because every later step, including failures in this method,
        ' reports through _log.
        log4net.Config.XmlConfigurator.Configure()
        _log = LogManager.GetLogger(Me.GetType)
        Configuration = Config.ConfigFile
        Try
            ' Runs before any web service client is created so that every later call uses the TLS
            ' versions set there.
            SetSecurityProtocol()

            Select Case Configuration.Type
                Case SoftwareType.Kiosk
                    Try
                        _log.Info("Checking/Changing Devices and Services on system.")

                        ' Runs the settings tool with -SERVICE and blocks startup until it exits;
                        ' any failure is logged and startup carries on.
                        Dim winSettingProcess As New Process()

                        winSettingProcess.StartInfo.FileName = "C:\Install\WinSettings\WinSetting.exe"
                        winSettingProcess.StartInfo.Arguments = "-SERVICE"
                        winSettingProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                        winSettingProcess.Start()
                        winSettingProcess.WaitForExit()

                        _log.Info("Devices and Services on system done.")
                    Catch ex As Exception
                        _log.Info("Error encountered : ", ex)
                    End Try

                    ' Only the kiosk branch sets Identifier; for a trailer it stays Nothing and is
                    ' sent that way in every web service call.
                    Identifier = GetLocalGuidAsString()
                    _log.Info("Kiosk GUID: " & Identifier)
                Case SoftwareType.Trailer

            End Select

            ' Order matters: SetFileVersion throws when the configured program file is missing,
            ' which lands in the Catch below and stops the timers from ever starting.
            BlockWindowsUpdates()
            SetFileVersion()
            timUpdateTimer.Start()
            timWCFServiceTimer.Start()
            timRepairFiles.Start()
            timCheckForExplorer.Start()
            _log.Info("Update Timer Tick: " & timUpdateTimer.Interval & " Processing Task: " & ProcessingTask)

        Catch ex As Exception
            _log.Error(ex.Message & vbCrLf & ex.StackTrace)
            ' Rethrowing makes the start fail as seen by the service controller; the real message
            ' and stack trace are only in the log.
            Throw New Exception("Check update service log.")
        End Try
    End Sub

    Private Sub BlockWindowsUpdates()
        Try
            Dim BlockUpdatesFile As String = "C:\install\BlockUpdates.bat"
            If File.Exists(BlockUpdatesFile) Then
                Dim BlockProc As New ProcessStartInfo
                ' GetDirectoryName("C:\install") returns "C:\", so the batch file runs with the
                ' drive root as its working directory.
                BlockProc.WorkingDirectory = Path.GetDirectoryName("C:\install")
                BlockProc.FileName = BlockUpdatesFile
                BlockProc.CreateNoWindow = True
                ' Started without waiting, so startup continues while the batch file is still
                ' running.
                Process.Start(BlockProc)
            End If
        Catch ex As Exception
            _log.Error("Problem blocking updates", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Called by Windows Service Manager when stopping this service
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub OnStop()

    End Sub

#End Region

#Region "WCFServiceTimer"

    Public WCFServiceHost As ServiceHostBase

    ''' <summary>
    ''' Called through the WCF ForceUpdate event; it runs a full update tick on the caller's thread,
    ''' and if a tick is already running the ProcessingTask guard makes this call only log and
    ''' return.
    ''' </summary>
    Private Sub ForcedUpdate()
        _ForcedUpdate = True
        _UpdateFinished = False
        timUpdateTimer_tick(Nothing, Nothing)
    End Sub

    Private Sub timWCFServiceTimer_tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timWCFServiceTimer.Elapsed

        Try
            ' The timer is stopped before trying, and only restarted on failure, so a successful
            ' Open leaves exactly one host and the timer stays off.
            timWCFServiceTimer.Stop()
            Dim ServiceUri As Uri = New Uri(ConfigurationManager.AppSettings("ThisServiceURI"))
            WCFServiceHost = New ServiceHost(svcUpdateService, ServiceUri)
            Dim BehaviorAttribute As ServiceBehaviorAttribute = WCFServiceHost.Description.Behaviors.Find(Of ServiceBehaviorAttribute)()
            ' A ServiceHost built around an existing object requires single-instance mode, so
            ' every WCF call reaches svcUpdateService.
            BehaviorAttribute.InstanceContextMode = InstanceContextMode.Single
            ' The relative address "UpdateService" is appended to the ThisServiceURI base address
            ' from the app settings.
            WCFServiceHost.AddServiceEndpoint(GetType(IUpdateServiceWCF).FullName, New BasicHttpBinding(), "UpdateService")
            ' Wired before Open so no ForceUpdate raised after the host is listening can be
            ' missed.
            AddHandler svcUpdateService.ForceUpdate, AddressOf ForcedUpdate
            WCFServiceHost.Open()

        Catch ex As Exception
            _log.Error(ex.Message & vbCrLf & ex.StackTrace)
            ' The next tick tries again with a new host and one handler.
            RemoveHandler svcUpdateService.ForceUpdate, AddressOf ForcedUpdate
            If WCFServiceHost IsNot Nothing Then WCFServiceHost.Abort()
            timWCFServiceTimer.Start()
        End Try
    End Sub

#End Region

#Region "UpdateTimer"

    ''' <summary>
    ''' Only re-enters the update tick while a forced update is pending; the tick's idle branch
    ''' clears _ForcedUpdate, which stops these calls.
    ''' </summary>
    Private Sub timForcedUpdate_tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timForcedUpdate.Elapsed
        If _ForcedUpdate Then
            timUpdateTimer_tick(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Runs one step of a server-driven update: report the installed version, ask which operation
    ''' is current, do that operation's work, then report the next status. InitialCallOnBoot
    ''' downloads and verifies then reports UpdateDownloadComplete; UpdateDownloadComplete reports
    ''' CloseApplications and runs the pre-update script; CloseApplications reports UpdateSoftware
    ''' and runs the post-update script; UpdateSoftware checks the result and verifies or reports
    ''' UpdateFailed. Each tick does at most one step, so an update needs several ticks.
    ''' </summary>
    Private Sub timUpdateTimer_tick(ByVal sender As Object, ByVal e As EventArgs) Handles timUpdateTimer.Elapsed
        Dim SoftwareUpdateService As SoftwareUpdateService.SoftwareUpdateServiceClient = Nothing
        Dim OperationCompleteResponse As SoftwareUpdateService.wsUpdateOperationCompleteReponse

        _log.Info("Update Timer Tick: " & timUpdateTimer.Interval & " Processing Task: " & ProcessingTask)

        ' Check-then-set on a plain field; a tick that finds it set only logs and returns.
        If Not ProcessingTask Then
            ProcessingTask = True

            Try
                ' A new client per tick; the Finally always aborts it, so no channel outlives the
                ' tick.
                SoftwareUpdateService = New SoftwareUpdateService.SoftwareUpdateServiceClient("WSHttpBinding_ISoftwareUpdateService")
                Dim CheckUpdateResponse As SoftwareUpdateService.wsUpdateResponse
                Dim GetOperationResponse As SoftwareUpdateService.wsUpdateGetOperationResponse
                Dim FilePath As String = ""
                Dim FullPath As String = ""
                ' The installed version is reported on every tick, before the current operation is
                ' requested.
                SoftwareUpdateService.UpdateCurrentVersion("YOUR_SECURITY_TOKEN", Me.Configuration.Type, Me.Identifier, Me.FileVersion)

                GetOperationResponse = SoftwareUpdateService.GetCurrentOperation("YOUR_SECURITY_TOKEN", Me.Configuration.Type, Me.Identifier)
                ' A failed call, Nothing or UpdateFailed all fall to the Else branch, which either
                ' throws, logs a server message, or goes idle.
                If GetOperationResponse.Success AndAlso GetOperationResponse.Operation <> UpdateStatus.Nothing AndAlso GetOperationResponse.Operation <> UpdateStatus.UpdateFailed Then
                    timUpdateTimer.Interval = ThirtySeconds
                    Me.LastCompletedOperation = GetOperationResponse.Operation
                    Select Case Me.LastCompletedOperation
                        Case UpdateStatus.InitialCallOnBoot
                            CheckUpdateResponse = SoftwareUpdateService.CheckForUpdate("YOUR_SECURITY_TOKEN", Me.Configuration.Type, Me.Identifier, Me.FileVersion)
                            If CheckUpdateResponse.Success Then
                                ' An empty File array means the server has nothing newer; that
                                ' case refreshes the version, asks the server to verify it, and
                                ' still counts as one failed attempt.
                                If CheckUpdateResponse.File.Length > 0 Then
                                    Dim sfwType As SoftwareType = Configuration.Type
                                    Select Case sfwType
                                        Case SoftwareType.Kiosk
                                            FilePath = KioskTempPath
                                            FullPath = Path.Combine(FilePath, "update.zip")
                                            Dim DirInfo As New DirectoryInfo(FilePath)
                                            If Not DirInfo.Exists Then
                                                Directory.CreateDirectory(FilePath)
                                            End If

                                            ' Deletes every file in the staging tree, subfolders
                                            ' included; folders themselves stay. A file that
                                            ' cannot be deleted is logged and skipped. File here
                                            ' is the loop's FileInfo variable, not System.IO.File,
                                            ' and is only in scope until Next.
                                            For Each File In DirInfo.GetFiles("*", SearchOption.AllDirectories)
                                                Try
                                                    File.Delete()
                                                Catch ex As Exception
                                                    If File IsNot Nothing Then
                                                        _log.Error("Error deleting file" & File.FullName, ex)
                                                    Else
                                                        _log.Error("Error deleting file", ex)
                                                    End If

                                                End Try
                                            Next

                                            ' No password is passed, so only unencrypted entries
                                            ' can be read.
                                            ExtractZipFile(CheckUpdateResponse.File, "", FilePath)

                                            Dim FullMD5Path As String = Path.Combine(FilePath, "md5.txt")

                                            ' md5.txt is optional: without it nothing is checked
                                            ' and the download is still reported complete.
                                            If IO.File.Exists(FullMD5Path) Then
                                                Dim AllLines As String() = File.ReadAllLines(FullMD5Path)

                                                Dim md5hash() As Byte
                                                Dim TargetMD5 As Byte()
                                                For Each Line In AllLines
                                                    ' Splits on commas that are followed by an even
                                                    ' number of double quotes, i.e. commas outside
                                                    ' quoted fields; "a,b.txt","0AFF" gives two parts,
                                                    ' not three. A line with no second field throws
                                                    ' IndexOutOfRange, which counts as a failed attempt.
                                                    Dim PathSearchPattern = ",(?=(?:[^""]*""[^""]*"")*(?![^""]*""))"
                                                    Dim LineRegex As New System.Text.RegularExpressions.Regex(PathSearchPattern)
                                                    Dim LineParts As String() = LineRegex.Split(Line)
                                                    ' Quotes are trimmed and the name is taken relative
                                                    ' to the staging folder, so md5.txt lists paths as
                                                    ' they sit inside the zip.
                                                    Dim CurFilePath As String = Path.Combine(FilePath, LineParts(0).Trim(Chr(34)))
                                                    Dim CurMd5Hash As String = LineParts(1).Trim(Chr(34))

                                                    Using md5Provider As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
                                                        ' An exact string match: Path.Combine keeps the
                                                        ' forward slash, giving
                                                        ' "C:\install\temp\PodShell/KioskLock.bat", so only
                                                        ' an md5.txt entry written with that same slash
                                                        ' takes this branch.
                                                        If CurFilePath = Path.Combine(FilePath, "PodShell/KioskLock.bat") Then
                                                            ' This file is hashed after a UTF-8 decode and
                                                            ' re-encode; for valid UTF-8 that equals the raw
                                                            ' bytes, but invalid sequences become U+FFFD and
                                                            ' change the hash.
                                                            Dim LockFileText As String = New String(System.Text.Encoding.UTF8.GetChars(File.ReadAllBytes(CurFilePath)))
                                                            md5hash = md5Provider.ComputeHash(System.Text.Encoding.UTF8.GetBytes(LockFileText))
                                                        Else
                                                            md5hash = md5Provider.ComputeHash(File.ReadAllBytes(CurFilePath))
                                                        End If

                                                        ' The expected hash is hex text; Convert.ToByte with
                                                        ' base 16 accepts upper or lower case digits.
                                                        TargetMD5 = StringToByteArray(CurMd5Hash)

                                                        ' Any length or byte mismatch throws before
                                                        ' UpdateDownloadComplete is sent, so no status goes
                                                        ' out on this tick and the failure is counted in the
                                                        ' Catch.
                                                        If md5hash.Length = TargetMD5.Length Then
                                                            For i = 0 To md5hash.Length - 1
                                                                If Not md5hash(i) = TargetMD5(i) Then
                                                                    Throw New Exception("Update Failed MD5 checksum.")
                                                                End If
                                                            Next
                                                        Else
                                                            Throw New Exception("Update Failed MD5 checksum.")
                                                        End If
                                                    End Using
                                                Next


                                            End If

                                            ' SendStatusUpdate also resets or increments
                                            ' FailedAttempts depending on the server's answer.
                                            OperationCompleteResponse = SendStatusUpdate(SoftwareUpdateService, "YOUR_SECURITY_TOKEN", sfwType, Me.Identifier, UpdateStatus.UpdateDownloadComplete)

                                        Case SoftwareType.Trailer

                                    End Select

                                Else
                                    _log.Info("The software update's targeted version is already in place.")
                                    Me.SetFileVersion()
                                    SoftwareUpdateService.VerifyUpdate("YOUR_SECURITY_TOKEN", Me.Configuration.Type, Me.Identifier, Me.FileVersion)
                                    FailedAttempts += 1
                                End If
                            Else
                                Throw New Exception("Check for update web service call returned an error: " & CheckUpdateResponse.Message)
                            End If

                        Case UpdateStatus.UpdateDownloadComplete

                            Dim sfwType As SoftwareType = Configuration.Type

                            Select Case sfwType
                                Case SoftwareType.Kiosk
                                    Dim PreUpdateFile As FileInfo
                                    FilePath = KioskTempPath
                                    PreUpdateFile = New FileInfo(Path.Combine(FilePath, "PreUpdateScript.bat"))
                                    If PreUpdateFile.Exists Then
                                        Dim PreUpdateProc As New ProcessStartInfo
                                        ' GetDirectoryName of KioskTempPath is "C:\install", so
                                        ' the pre-update script runs from the parent of the
                                        ' staging folder.
                                        PreUpdateProc.WorkingDirectory = Path.GetDirectoryName(FilePath)
                                        PreUpdateProc.FileName = Path.Combine(FilePath, "PreUpdateScript.bat")
                                        PreUpdateProc.CreateNoWindow = True

                                        ' CloseApplications is reported first and the script is
                                        ' started only if the server accepted it; the script is
                                        ' not waited on.
                                        OperationCompleteResponse = SendStatusUpdate(SoftwareUpdateService, "YOUR_SECURITY_TOKEN", sfwType, Me.Identifier, UpdateStatus.CloseApplications)
                                        If OperationCompleteResponse.Success Then
                                            Process.Start(PreUpdateProc)
                                        End If

                                    Else
                                        ' A missing script aborts the step and counts as a failed
                                        ' attempt; the server operation is unchanged, so the next
                                        ' tick repeats it.
                                        Throw New Exception("Could not find " & PreUpdateFile.FullName)
                                    End If

                                Case SoftwareType.Trailer

                            End Select

                        Case UpdateStatus.CloseApplications
                            Dim sfwType As SoftwareType = Configuration.Type
                            ' The post-update step is refused while a user whose name ends in
                            ' "kiosk" is on the console; this counts as a failed attempt and is
                            ' retried next tick.
                            If IsUserLoggedIn("kiosk") Then
                                Throw New Exception("Can not run Post Update, Logged in as the KIOSK user.")
                            End If

                            Select Case sfwType
                                Case SoftwareType.Kiosk
                                    Dim PostUpdateFile As FileInfo
                                    FilePath = KioskTempPath
                                    PostUpdateFile = New FileInfo(Path.Combine(FilePath, "PostUpdateScript.bat"))
                                    If PostUpdateFile.Exists Then
                                        Dim PostUpdateProc As New ProcessStartInfo
                                        ' As in the pre-update step, the working directory is
                                        ' "C:\install", not the staging folder.
                                        PostUpdateProc.WorkingDirectory = Path.GetDirectoryName(FilePath)
                                        PostUpdateProc.FileName = Path.Combine(FilePath, "PostUpdateScript.bat")
                                        PostUpdateProc.CreateNoWindow = True

                                        ' UpdateSoftware is reported before the script runs, so
                                        ' the next tick goes to the result check even if the
                                        ' script is slow.
                                        OperationCompleteResponse = SendStatusUpdate(SoftwareUpdateService, "YOUR_SECURITY_TOKEN", Configuration.Type, Me.Identifier, UpdateStatus.UpdateSoftware)

                                        If OperationCompleteResponse.Success Then
                                            Dim RunProc As New Process
                                            RunProc.StartInfo = PostUpdateProc
                                            RunProc.Start()
                                            ' Waits at most five minutes; on timeout WaitForExit
                                            ' returns False, the script keeps running and the tick
                                            ' moves on.
                                            RunProc.WaitForExit(FiveMinutes)
                                        End If

                                    Else
                                        Throw New Exception("Could not find " & PostUpdateFile.FullName)
                                    End If

                                Case SoftwareType.Trailer
                            End Select

                        Case UpdateStatus.UpdateSoftware

                            ' Blocks this timer thread for 30 s while ProcessingTask stays set, so
                            ' any tick arriving meanwhile only logs.
                            Thread.Sleep(ThirtySeconds)

                            ' Still being logged on as a user ending in "update" is treated as a
                            ' failed post-update: UpdateFailed is reported and the step throws.
                            If IsUserLoggedIn("update") Then
                                SendStatusUpdate(SoftwareUpdateService, "YOUR_SECURITY_TOKEN", Configuration.Type, Me.Identifier, UpdateStatus.UpdateFailed)
                                Throw New Exception("Post update failed: logged in as update user")
                            End If

                            ' The marker file decides the outcome; on success the version is
                            ' re-read from disk so VerifyUpdate carries the newly installed
                            ' version.
                            If (Not KioskLockSuccess) Then
                                SendStatusUpdate(SoftwareUpdateService, "YOUR_SECURITY_TOKEN", Configuration.Type, Me.Identifier, UpdateStatus.UpdateFailed)
                            Else
                                Me.SetFileVersion()
                                SoftwareUpdateService.VerifyUpdate("YOUR_SECURITY_TOKEN", Me.Configuration.Type, Me.Identifier, Me.FileVersion)
                            End If
                    End Select


                Else
                    ' A failed GetCurrentOperation throws so the Catch counts it toward the
                    ' three-failure report.
                    If Not GetOperationResponse.Success Then
                        Throw New Exception("Get current operation web service call returned an error: " & GetOperationResponse.Message)
                    ElseIf GetOperationResponse.Success AndAlso GetOperationResponse.Message <> String.Empty Then
                        timUpdateTimer.Interval = ThirtySeconds
                        _log.Info(GetOperationResponse.Message)
                    Else
                        'Make sure a user is logged off before setting to true and setting timer
                        If IsUserLoggedIn("update") Then
                            Dim ResetLoginBatch As FileInfo
                            ResetLoginBatch = New FileInfo(Path.Combine("C:\install", "ResetLoginKioskUser.bat"))
                            If ResetLoginBatch.Exists Then
                                Dim ResetLoginProc As New ProcessStartInfo
                                ' GetDirectoryName("C:\install") yields "C:\", so this batch also
                                ' runs from the drive root.
                                ResetLoginProc.WorkingDirectory = Path.GetDirectoryName("C:\install")
                                ResetLoginProc.FileName = Path.Combine("C:\install", "ResetLoginKioskUser.bat")
                                ResetLoginProc.CreateNoWindow = True
                                Process.Start(ResetLoginProc)
                            End If
                        End If

                        ' Idle state: the forced-update flags are cleared, which stops
                        ' timForcedUpdate from re-entering, and polling slows to five minutes.
                        _UpdateFinished = True
                        _ForcedUpdate = False
                        timUpdateTimer.Interval = FiveMinutes
                    End If

                End If

            Catch ex As Exception
                ' Every exception in a step, including deliberate throws such as checksum or
                ' missing-script failures, counts as one failed attempt.
                FailedAttempts += 1
                _log.Error(ex.Message & vbCrLf & ex.StackTrace)
            Finally
                Try
                    ' After the third failure UpdateFailed is reported; the counter is cleared
                    ' only if the server accepts, otherwise it keeps rising and the report is
                    ' retried on each later tick. Example: failures 1 and 2 do nothing, the 3rd
                    ' sends the report.
                    If FailedAttempts >= 3 Then
                        OperationCompleteResponse = SoftwareUpdateService.OperationComplete("YOUR_SECURITY_TOKEN", Configuration.Type, Identifier, UpdateStatus.UpdateFailed)
                        If OperationCompleteResponse.Success Then
                            FailedAttempts = 0
                        End If
                    End If
                Catch ex As Exception
                    _log.Error("Error checking failed attempts", ex)
                End Try
                ' Abort rather than Close, so a faulted channel cannot throw from this Finally.
                If SoftwareUpdateService IsNot Nothing Then SoftwareUpdateService.Abort()
                ' Cleared last so no other tick can start while the client is still being torn
                ' down.
                ProcessingTask = False
            End Try

        End If

    End Sub

    'Helper method to convert hex string to byte array
    Public Shared Function StringToByteArray(ByVal hex As String) As Byte()
        ' Takes every even index and parses two hex digits from it: "0aFF" gives indexes 0 and 2
        ' and the bytes 0x0A and 0xFF. An odd-length string makes the last Substring throw
        ' ArgumentOutOfRange.
        Return Enumerable.Range(0, hex.Length).Where(Function(x) x Mod 2 = 0).[Select](Function(x) Convert.ToByte(hex.Substring(x, 2), 16)).ToArray()
    End Function

    ''' <summary>
    ''' Writes every file entry of an in-memory zip under outFolder, creating folders as needed;
    ''' directory entries are skipped because each file's folder is created from its path.
    ''' </summary>
    Public Sub ExtractZipFile(ByVal archiveFileIn() As Byte, ByVal password As String, ByVal outFolder As String)
        Dim zf As ZipFile = Nothing
        Try
            Dim fs As New MemoryStream(archiveFileIn)
            zf = New ZipFile(fs)
            ' An empty outFolder means the current directory. The trailing separator makes the
            ' prefix check below exact: without it "C:\install\temp2\x" would pass as inside
            ' "C:\install\temp".
            Dim baseFolder As String = Path.GetFullPath(If(String.IsNullOrEmpty(outFolder), ".", outFolder))
            If Not baseFolder.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                baseFolder &= Path.DirectorySeparatorChar
            End If
            If (Not String.IsNullOrEmpty(password)) Then
                zf.Password = password ' AES encrypted entries are handled automatically
            End If
            For Each CurEntry As ZipEntry In zf
                If Not CurEntry.IsFile Then
                    ' Ignore directories
                    Continue For
                End If
                Dim entryFileName As String = CurEntry.Name

                Dim copyBuffer As Byte() = New Byte(4095) {}
                ' 4K is optimum
                Dim zipStream As Stream = zf.GetInputStream(CurEntry)

                ' Unzip file in buffered chunks. This is just as fast as unpacking
                ' to a buffer the full size of the file, but does not waste memory.
                ' The "using" will close the stream even if an exception occurs.
                Dim fullZipToPath As String = Path.GetFullPath(Path.Combine(baseFolder, entryFileName))
                ' An entry such as "..\..\x.dll" resolves outside the base folder and throws;
                ' files already extracted stay on disk.
                If Not fullZipToPath.StartsWith(baseFolder, StringComparison.OrdinalIgnoreCase) Then
                    Throw New Exception("Zip entry is outside the target folder: " & entryFileName)
                End If
                Dim directoryName As String = Path.GetDirectoryName(fullZipToPath)
                If directoryName.Length > 0 Then
                    Directory.CreateDirectory(directoryName)
                End If
                ' File.Create overwrites an existing file of the same name.
                Using outStream As FileStream = File.Create(fullZipToPath)
                    StreamUtils.Copy(zipStream, outStream, copyBuffer)
                End Using
            Next

        Finally
            If (zf IsNot Nothing) Then
                ' With IsStreamOwner set, Close also disposes the MemoryStream wrapping the
                ' archive bytes.
                zf.IsStreamOwner = True
                ' Makes close also shut the underlying stream
                zf.Close()
                ' Ensure we release resources
            End If
        End Try
    End Sub

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Reads the version resource of the program at Configuration.Path and formats it as
    ''' major.minor.build.private, e.g. 2.1.0.15. A missing file throws: from OnStart that aborts
    ''' startup, from the update tick it counts as a failed attempt.
    ''' </summary>
    Private Sub SetFileVersion()
        Dim FileInfo As FileInfo
        FileInfo = New FileInfo(Configuration.Path)
        If FileInfo.Exists Then
            Dim SoftwareVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(FileInfo.FullName)
            Me.FileVersion = SoftwareVersionInfo.FileMajorPart & "." & SoftwareVersionInfo.FileMinorPart & "." & SoftwareVersionInfo.FileBuildPart & "." & SoftwareVersionInfo.FilePrivatePart

        Else
            Throw New Exception("Configuration error. Could not find file at " & FileInfo.FullName)
        End If

    End Sub

    ''' <summary>
    ''' Reports a status through OperationComplete and keeps FailedAttempts in step: success resets
    ''' it to 0, a refused status adds 1. An exception from the call itself is not caught here and
    ''' reaches the caller's Catch.
    ''' </summary>
    Private Function SendStatusUpdate(ByRef UpdateService As UpdateService.SoftwareUpdateService.SoftwareUpdateServiceClient, ByVal SecurityToken As String, ByVal Type As Integer, ByVal Identifier As String, ByVal UpdateStatus As Integer) As UpdateService.SoftwareUpdateService.wsUpdateOperationCompleteReponse
        Dim OperationCompleteResponse As SoftwareUpdateService.wsUpdateOperationCompleteReponse = UpdateService.OperationComplete(SecurityToken, Type, Identifier, UpdateStatus)
        If OperationCompleteResponse.Success Then
            FailedAttempts = 0
        Else
            FailedAttempts += 1
        End If
        Return OperationCompleteResponse
    End Function

#End Region


    ''' <summary>
    ''' Auto picks the ANSI or Unicode entry point by platform; SendMessage returns only after the
    ''' receiving windows have handled the message.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr


    ''' <summary>
    ''' Message, command and parameter values for the monitor-power request; MONITOR_ON and
    ''' MONITOR_STANDBY are declared alongside but only MONITOR_OFF is sent below.
    ''' </summary>
    Const HWND_BROADCAST As Integer = &HFFFF
    Const SC_MONITORPOWER As Integer = &HF170
    Const WM_SYSCOMMAND As Integer = &H112
    Const MONITOR_ON As Integer = -1
    Const MONITOR_OFF As Integer = 2
    Const MONITOR_STANDBY As Integer = 1
    Public Sub TurnOffMonitors()
        Try
            ' Broadcasts the monitor-power command to all top-level windows, then records the
            ' state in MonitorsOff.
            SendMessage(HWND_BROADCAST, WM_SYSCOMMAND, SC_MONITORPOWER, MONITOR_OFF)
            _log.Info("Turning monitors off")
            MonitorsOff = True
        Catch ex As Exception
            _log.Info(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Powers the display back on through the external tool with the argument "On" and waits for it
    ''' to exit; exit code 1 is logged, and MonitorsOff is cleared unless an exception was thrown.
    ''' </summary>
    Public Sub TurnOnMonitors()
        Try
            _log.Info("Turning monitors off")
            Dim psi As New ProcessStartInfo
            psi.Arguments = "On"
            psi.FileName = "C:\install\TurnOffDisplay.exe"
            psi.WindowStyle = ProcessWindowStyle.Hidden
            psi.CreateNoWindow = False

            Dim p As Process
            p = Process.Start(psi)
            p.WaitForExit()   'Without this effect is not allways visible (?!)

            If p.ExitCode = 1 Then
                _log.Info("Error turning off display")
            End If


            MonitorsOff = False
        Catch ex As Exception
            _log.Info(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When the monitors were turned off, turns them back on and sets CheckingForUpdate, which
    ''' timCharging reads to keep charging from counting.
    ''' </summary>
    Private Sub timMonitorController_tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timMonitorController.Elapsed
        If MonitorsOff Then
            _log.Info("Checking for update")
            TurnOnMonitors()
            CheckingForUpdate = True
        End If
    End Sub

    Private Sub timCharging_tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timCharging.Elapsed
        Dim ChargerOrAC As Boolean = False
        TurnOffMonitors()
        ' ChargerOrAC is True only for a tablet with sleep enabled, not checking for an update,
        ' whose BatteryChargeStatus text contains "Charging"; that enum is flags, so a value like
        ' "High, Charging" also matches.
        If IsTablet And CheckingForUpdate = False And SleepEnabled Then
            If System.Windows.Forms.SystemInformation.PowerStatus.BatteryChargeStatus.ToString.Contains("Charging") Then
                ChargerOrAC = True
            Else
                ChargerOrAC = False
            End If
        Else
            ChargerOrAC = False
        End If

        ' Monitors already off without charging, or on while charging, are the two cases handled;
        ' both return early.
        If MonitorsOff And ChargerOrAC = False Then

            Exit Sub
        ElseIf MonitorsOff = False And ChargerOrAC Then

            TurnOffMonitors()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Asks the server for tablet settings each minute; IsTablet is only ever set to True here, and
    ''' SleepEnabled is updated only for a tablet and requires both sleep settings to be on.
    ''' </summary>
    Private Sub timTabletCheck_tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timTabletCheck.Elapsed
        Dim SoftwareUpdateService As New SoftwareUpdateService.SoftwareUpdateServiceClient("WSHttpBinding_ISoftwareUpdateService")
        Dim TabletSettings As SoftwareUpdateService.wsUpdateTabletSettings = SoftwareUpdateService.GetTabletSettings("YOUR_SECURITY_TOKEN", Me.Configuration.Type, Me.Identifier)
        If TabletSettings.IsTablet Then
            IsTablet = True
            SleepEnabled = TabletSettings.facSleepEnabled And TabletSettings.tabSleepEnabled
        End If
        _log.Info("Get Tablet Settings: IsTablet = " & IsTablet.ToString & " SleepEnabled = " & SleepEnabled.ToString)
    End Sub

    ''' <summary>
    ''' Queries WMI for the console user, which comes back like "PC01\kiosk" or Nothing when nobody
    ''' is logged on. The match is a case-insensitive suffix, so any name ending in CheckUsername
    ''' counts. A WMI error is logged and treated as not logged in.
    ''' </summary>
    Private Function IsUserLoggedIn(ByVal CheckUsername As String) As Boolean
        Dim Username As String = String.Empty
        Try
            Dim query = New System.Management.ManagementObjectSearcher("SELECT UserName FROM Win32_ComputerSystem")
            Dim queryCollection = query.Get()
            Username = CStr(queryCollection.Cast(Of System.Management.ManagementBaseObject).First()("Username"))
            queryCollection.Dispose()
            query.Dispose()
        Catch ex As Exception
            _log.Error("Error checking if a user is logged in.", ex)
        End Try

        Return Username IsNot Nothing AndAlso Username.ToLower.EndsWith(CheckUsername.ToLower)

    End Function

    ''' <summary>
    ''' Restores the lock and restart scripts in the install folder from embedded resources. Each
    ''' file has its own Try so one failure does not stop the rest; KioskLock is only restored when
    ''' missing, while the others are also rewritten when their text differs.
    ''' </summary>
    Private Sub timRepairFiles_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles timRepairFiles.Elapsed
        _log.Info("Checking files for repair.")
        Dim InstallFolder As String = "C:\install\"
        Dim KioskLockPath As String = InstallFolder & "KioskLock.bat"
        Dim KioskUnlockPath As String = InstallFolder & "KioskUnlock.bat"
        Dim restartIE As String = InstallFolder & "RestartIE.vbs"
        Dim restartUpdateShell As String = InstallFolder & "restartUpdateShell.vbs"
        Dim UpdateLock As String = InstallFolder & "UpdateLock.bat"
        Dim UpdateUnlock As String = InstallFolder & "UpdateUnlock.bat"

        Try

            If File.Exists(KioskLockPath) Then
            Else
                _log.Info("KioskLock not found, restoring")
                File.WriteAllText(KioskLockPath, My.Resources.KioskLock)
            End If


        Catch ex As Exception
            _log.Error("Error restoring KioskLock", ex)
        End Try


        Try
            If File.Exists(KioskUnlockPath) Then
                If File.ReadAllText(KioskUnlockPath) <> My.Resources.KioskUnlock Then
                    _log.Info("KioskUnlock file was different.  Deleting and restoring")
                    File.Delete(KioskUnlockPath)
                    File.WriteAllText(KioskUnlockPath, My.Resources.KioskUnlock)
                End If

            Else
                _log.Info("KioskUnlock not found, restoring")
                File.WriteAllText(KioskUnlockPath, My.Resources.KioskUnlock)
            End If
        Catch ex As Exception
            _log.Error("Error restoring KioskUnlock", ex)

        End Try

        Try
            ' Set only when the RestartIE script had to be written, so a reboot happens only after
            ' it changed.
            Dim RestartShell As Boolean = False

            If File.Exists(restartIE) Then
                If File.ReadAllText(restartIE) <> My.Resources.restartIE Then
                    _log.Info("RestartIE file was different.  Deleting and restoring")
                    File.Delete(restartIE)
                    File.WriteAllText(restartIE, My.Resources.restartIE)
                    RestartShell = True
                End If
            Else
                _log.Info("RestartIE not found, restoring")
                File.WriteAllText(restartIE, My.Resources.restartIE)
                RestartShell = True
            End If

            ' The reboot is issued only when a user ending in "kiosk" is on the console.
            If RestartShell AndAlso IsUserLoggedIn("kiosk") Then
                ' "-r -t 0" restarts the machine at once.
                System.Diagnostics.Process.Start("shutdown.exe", "-r -t 0")
            End If

        Catch ex As Exception
            _log.Error("Error restoring RestartIE", ex)
        End Try


        Try
            If File.Exists(restartUpdateShell) Then
                If File.ReadAllText(restartUpdateShell) <> My.Resources.restartUpdateShell Then
                    _log.Info("RestartUpdateShell file was different.  Deleting and restoring")
                    File.Delete(restartUpdateShell)
                    File.WriteAllText(restartUpdateShell, My.Resources.restartUpdateShell)
                End If

            Else
                _log.Info("RestartUpdateShell not found, restoring")
                File.WriteAllText(restartUpdateShell, My.Resources.restartUpdateShell)
            End If
        Catch ex As Exception
            _log.Error("Error restoring RestartUpdateShell", ex)
        End Try


        Try
            If File.Exists(UpdateLock) Then
                If File.ReadAllText(UpdateLock) <> My.Resources.UpdateLock Then
                    _log.Info("UpdateLock file was different.  Deleting and restoring")
                    File.Delete(UpdateLock)
                    File.WriteAllText(UpdateLock, My.Resources.UpdateLock)
                End If

            Else
                _log.Info("UpdateLock not found, restoring")
                File.WriteAllText(UpdateLock, My.Resources.UpdateLock)
            End If
        Catch ex As Exception
            _log.Error("Error restoring UpdateLock", ex)
        End Try
        Try
            If File.Exists(UpdateUnlock) Then
                If File.ReadAllText(UpdateUnlock) <> My.Resources.UpdateUnlock Then
                    _log.Info("UpdateUnlock file was different.  Deleting and restoring")
                    File.Delete(UpdateUnlock)
                    File.WriteAllText(UpdateUnlock, My.Resources.UpdateUnlock)
                End If

            Else
                _log.Info("UpdateUnlock not found, restoring")
                File.WriteAllText(UpdateUnlock, My.Resources.UpdateUnlock)
            End If
        Catch ex As Exception
            _log.Error("Error restoring UpdateUnlock", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Any running process whose name contains "explorer" triggers an immediate restart; each
    ''' matching process starts its own shutdown call.
    ''' </summary>
    Private Sub timCheckForExplorer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles timCheckForExplorer.Elapsed
        Try
            For Each proc As Process In System.Diagnostics.Process.GetProcesses()
                If proc.ProcessName.ToLower().Contains("explorer") Then
                    _log.Info("Explorer is running restarting")
                    System.Diagnostics.Process.Start("shutdown.exe", "-r -t 0")
                End If
            Next
        Catch ex As Exception
            _log.Error("Error Checking for Explorer", ex)
        End Try


    End Sub

    ''' <summary>
    ''' The flags are combined with Or so TLS 1.0, 1.1 and 1.2 are all allowed process-wide; a
    ''' platform that rejects a value only logs the error.
    ''' </summary>
    Private Sub SetSecurityProtocol()
        Try
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls _
                                                    Or Net.SecurityProtocolType.Tls11 _
                                                    Or Net.SecurityProtocolType.Tls12
        Catch ex As Exception
            _log.Error("Error setting Security Protocol", ex)
        End Try
    End Sub

End Class
