Imports System.Diagnostics
Imports System.IO
Imports System.Net.Http
Imports System.Threading

''' <summary>
''' Runs an update in four steps, reporting each to the console: wait for the target to exit, copy
''' it to a ".bak" file, download the replacement to a ".tmp" file beside it, then swap it in and
''' relaunch. If the download or install fails, the target is restored from the backup and the
''' program waits for a key before returning.
''' </summary>
Module Program
    ''' <summary>
    ''' When the environment variable is unset, GetEnvironmentVariable returns Nothing, so the
    ''' two-argument If falls back to the built-in address.
    ''' </summary>
    Private ReadOnly DownloadUrl As String = If(Environment.GetEnvironmentVariable("LANVEVIO_UPDATE_URL"), "https://downloads.example/lanvevio/Helper.exe")
    Private Const MaxWaitSeconds As Integer = 30
    Private Const MaxRetries As Integer = 3

    Sub Main(args As String())
        Try
            Console.WriteLine("=== ValriNex Updater ===")
            Console.WriteLine()

            If args.Length = 0 Then
                Console.WriteLine("Usage: Updater.exe ""<path-to-Helper.exe>""")
                Console.WriteLine("Press any key to exit...")
                Console.ReadKey()
                Return
            End If

            ' Quote characters are stripped from both ends, so a path passed with literal quotes
            ' still resolves.
            Dim appPath As String = args(0).Trim(""""c)
            If Not File.Exists(appPath) Then
                Console.WriteLine($"Error: Target application not found at: {appPath}")
                Console.WriteLine("Press any key to exit...")
                Console.ReadKey()
                Return
            End If

            Dim appDirectory As String = Path.GetDirectoryName(appPath)
            Dim appFileName As String = Path.GetFileName(appPath)
            ' The backup sits next to the target. For example, "C:\App\Helper.exe" gives
            ' "C:\App\Helper.exe.bak".
            Dim backupPath As String = appPath & ".bak"

            ' Step 1: Wait for Helper.exe to close
            Console.WriteLine("Step 1/4 - Waiting for application to close...")
            ' A timeout only produces a warning and the update goes on. If the file is still
            ' locked, the replace in step 4 fails and its catch restores the backup.
            If Not WaitForProcessExit(appFileName, MaxWaitSeconds) Then
                Console.WriteLine($"Warning: Application did not close within {MaxWaitSeconds} seconds.")
                Console.WriteLine("Attempting to continue anyway...")
            End If
            Console.WriteLine("  Application closed.")
            Console.WriteLine()

            ' Step 2: Create backup
            Console.WriteLine("Step 2/4 - Creating backup...")
            Try
                ' Any stale backup is removed first. A failure here or in the copy is only a
                ' warning, so the update continues without a backup and RestoreBackup later does
                ' nothing.
                If File.Exists(backupPath) Then
                    File.Delete(backupPath)
                End If
                File.Copy(appPath, backupPath, True)
                Console.WriteLine($"  Backup created: {Path.GetFileName(backupPath)}")
            Catch ex As Exception
                Console.WriteLine($"  Warning: Could not create backup - {ex.Message}")
            End Try
            Console.WriteLine()

            ' Step 3: Download new version
            Console.WriteLine("Step 3/4 - Downloading new version...")
            ' The temp file is in the target's directory, which keeps it on the same volume as the
            ' target, as File.Replace requires.
            Dim tempPath As String = Path.Combine(appDirectory, appFileName & ".tmp")
            Dim downloadSuccess As Boolean = False

            ' The download is tried up to three times, with a 3-second pause between attempts but
            ' none after the last. Each attempt recreates the temp file through FileMode.Create,
            ' so a partial earlier download is overwritten.
            For attempt As Integer = 1 To MaxRetries
                Try
                    Console.WriteLine($"  Attempt {attempt} of {MaxRetries}...")
                    DownloadFile(DownloadUrl, tempPath)
                    downloadSuccess = True
                    Exit For
                Catch ex As Exception
                    Console.WriteLine($"  Failed: {ex.Message}")
                    If attempt < MaxRetries Then
                        Console.WriteLine("  Retrying in 3 seconds...")
                        Thread.Sleep(3000)
                    End If
                End Try
            Next

            If Not downloadSuccess Then
                Console.WriteLine()
                Console.WriteLine($"Error: Failed to download update after {MaxRetries} attempts.")
                ' At this point the target is still the original. Restoring copies the backup over
                ' it and deletes the backup.
                RestoreBackup(backupPath, appPath)
                Console.WriteLine("Press any key to exit...")
                Console.ReadKey()
                Return
            End If

            ' Verify download size
            Dim tempFileInfo As New FileInfo(tempPath)
            ' Anything under 10240 bytes (10 KB) is rejected as an incomplete download.
            If tempFileInfo.Length < 10240 Then
                Console.WriteLine($"  Error: Downloaded file is too small ({tempFileInfo.Length} bytes). Update aborted.")
                File.Delete(tempPath)
                RestoreBackup(backupPath, appPath)
                Console.WriteLine("Press any key to exit...")
                Console.ReadKey()
                Return
            End If

            Console.WriteLine($"  Download complete ({FormatFileSize(tempFileInfo.Length)})")
            Console.WriteLine()

            ' Step 4: Install update
            Console.WriteLine("Step 4/4 - Installing update...")
            Try
                ' Small delay to ensure file system releases the lock
                Thread.Sleep(500)

                ' Replace the old file with the new one in one step, so a failure leaves the old file
                If File.Exists(appPath) Then
                    ' Nothing as the backup argument means File.Replace keeps no extra copy; the
                    ' ".bak" file made in step 2 serves that role.
                    File.Replace(tempPath, appPath, Nothing)
                Else
                    ' This branch runs only if the target vanished after the existence check at
                    ' startup.
                    File.Move(tempPath, appPath)
                End If
                Console.WriteLine("  Update installed successfully!")
            Catch ex As Exception
                Console.WriteLine($"  Error replacing file: {ex.Message}")
                RestoreBackup(backupPath, appPath)
                If File.Exists(tempPath) Then
                    File.Delete(tempPath)
                End If
                Console.WriteLine("Press any key to exit...")
                Console.ReadKey()
                Return
            End Try

            ' Clean up backup on success
            Console.WriteLine()
            Try
                ' The backup is deleted only after a successful install. Errors are ignored
                ' because the new version is already in place.
                If File.Exists(backupPath) Then
                    File.Delete(backupPath)
                End If
            Catch
                ' Ignore cleanup errors
            End Try

            ' Launch the updated application
            Console.WriteLine("Launching updated application...")
            Try
                ' The file is started through the shell, with the working directory set to the
                ' app's folder.
                Dim startInfo As New ProcessStartInfo With {
                    .FileName = appPath,
                    .WorkingDirectory = appDirectory,
                    .UseShellExecute = True
                }
                Process.Start(startInfo)
            Catch ex As Exception
                Console.WriteLine($"Error launching application: {ex.Message}")
                Console.WriteLine($"Please start {appFileName} manually.")
                Console.WriteLine("Press any key to exit...")
                Console.ReadKey()
                Return
            End Try

            Console.WriteLine("Update complete!")

        Catch ex As Exception
            Console.WriteLine()
            Console.WriteLine($"Unexpected error: {ex.Message}")
            Console.WriteLine("Press any key to exit...")
            Console.ReadKey()
        End Try
    End Sub

    ''' <summary>
    ''' The function polls once per second using the name without its extension, the form
    ''' GetProcessesByName expects ("Helper.exe" becomes "Helper"). It returns True as soon as no
    ''' match is running and False after maxSeconds polls. Any process with that name counts, not
    ''' only the one at appPath.
    ''' </summary>
    Private Function WaitForProcessExit(processName As String, maxSeconds As Integer) As Boolean
        Dim processNameNoExt As String = Path.GetFileNameWithoutExtension(processName)
        Dim waitedSeconds As Integer = 0

        While waitedSeconds < maxSeconds
            Dim processes() As Process = Process.GetProcessesByName(processNameNoExt)
            If processes.Length = 0 Then
                Return True
            End If

            ' Dispose the process references
            For Each p In processes
                ' Each poll's Process objects hold handles, so they are disposed before the next
                ' poll.
                p.Dispose()
            Next

            Thread.Sleep(1000)
            waitedSeconds += 1
            Console.Write(".")
        End While

        Console.WriteLine()
        Return False
    End Function

    ''' <summary>
    ''' The method blocks on the async calls through Result. Failures surface as exceptions that
    ''' Main's retry loop catches: an error status raises from EnsureSuccessStatusCode, and network
    ''' errors arrive wrapped in an AggregateException. GetAsync buffers the whole body within the
    ''' five-minute timeout before it is copied to disk.
    ''' </summary>
    Private Sub DownloadFile(url As String, destinationPath As String)
        Using client As New HttpClient
            client.Timeout = TimeSpan.FromMinutes(5)

            Using response As HttpResponseMessage = client.GetAsync(url).Result
                response.EnsureSuccessStatusCode()

                Using responseStream As Stream = response.Content.ReadAsStreamAsync().Result
                    ' FileShare.None keeps other processes from opening the temp file while it is
                    ' written.
                    Using outputStream As New FileStream(destinationPath, FileMode.Create, FileAccess.Write, FileShare.None)
                        responseStream.CopyTo(outputStream)
                    End Using
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The method does nothing if no backup exists. A successful restore deletes the backup, so a
    ''' second call is a no-op. Copy errors are only reported, leaving the target as it was.
    ''' </summary>
    Private Sub RestoreBackup(backupPath As String, targetPath As String)
        If File.Exists(backupPath) Then
            Try
                Console.WriteLine("Restoring previous version from backup...")
                File.Copy(backupPath, targetPath, True)
                File.Delete(backupPath)
                Console.WriteLine("Previous version restored successfully.")
            Catch ex As Exception
                Console.WriteLine($"Error restoring backup: {ex.Message}")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The thresholds are binary units: 1048576 is 1024 × 1024. For example, 2621440 bytes gives
    ''' "2.5 MB" and 15360 gives "15 KB". Main rejects files under 10240 bytes before calling this,
    ''' so the bytes branch is never reached from there.
    ''' </summary>
    Private Function FormatFileSize(bytes As Long) As String
        If bytes >= 1048576 Then
            Return Math.Round(bytes / 1048576.0, 2) & " MB"
        ElseIf bytes >= 1024 Then
            Return Math.Round(bytes / 1024.0, 1) & " KB"
        Else
            Return bytes & " bytes"
        End If
    End Function

End Module
