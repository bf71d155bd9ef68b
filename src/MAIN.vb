Public Class MAIN
    Public Property PRETESTING As Object
    ' The script is run with administrator rights, so it goes in the user's own temporary folder,
    ' which other users cannot write to as they can to a new folder under the drive root.
    Private ReadOnly PayloadFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "RendarenHotFix")
    Private ReadOnly PayloadScript As String = IO.Path.Combine(PayloadFolder, "Rendaren.Payload1.cmd")

    Private Sub MAIN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PRETESTING = False
        Package_Process.Value = 0
        ActionButton_Do.Text = "Run HotFix"

        Prompt_Text.Visible = True

        UpdateLabel(Prompt_Text, "Running Tests")
        PRETESTING = True


        Package_Process.Value = 10
        UpdateLabel(REQ_Memory, "No Memory Requirments")
        REQ_Memory_Icon.Image = My.Resources.Checkmark


        UpdateLabel(REQ_WINVersion, "Windows 7 or Newer")
        Package_Process.Value = 20

        ' Version 6.1 is Windows 7, so Windows 7 and every later version pass.
        If System.Environment.OSVersion.Version >= New Version("6.1") Then
            'OS Tests
            PRETESTING = True
            REQ_WINVersion_Icon.Image = My.Resources.Checkmark
        Else
            PRETESTING = False
            REQ_WINVersion_Icon.Image = My.Resources.Xmark

        End If

        ' Only the OS check decides this flag, because the memory row is always marked passed. The
        ' button starts disabled in the designer and is enabled only here.
        If PRETESTING Then
            UpdateLabel(Prompt_Text, "Ready To Run HotFix")
            ActionButton_Do.Enabled = True

        Else

            UpdateLabel(Prompt_Text, "Cannot Run On Your Computer")
            ActionButton_Do.Enabled = False
        End If

        Console.WriteLine("Operation System Information")
        Console.WriteLine("----------------------------")
        Console.WriteLine("OSVersion = {0}", Environment.OSVersion)
        Console.WriteLine("OSVersion = {0}", Environment.OSVersion.Version)
        Console.WriteLine("Version = {0}", Environment.Version)
        Console.WriteLine("SysDirectory = {0}", Environment.SystemDirectory)
        Console.WriteLine("Is64Bit = {0}", Environment.Is64BitOperatingSystem)


    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ActionButton_Do_Click(sender As Object, e As EventArgs) Handles ActionButton_Do.Click

        Dim timer As Timers.Timer = New Timers.Timer()
        Dim work As Working = New Working()
        Console.WriteLine("Appling HotFix Payload")
        Package_Process.Value = 30
        ActionButton_Do.Text = "Running"
        ActionButton_Do.Enabled = False

        Threading.Thread.Sleep(1000)
        work.Show()

        UpdateLabel(Prompt_Text, "Preparing Payload(s)")
        Package_Process.Value = 32

        UpdateLabel(Prompt_Text, "Writing Payload(s)")
        Package_Process.Value = 35

        If FileIO.FileSystem.DirectoryExists(PayloadFolder) = False Then
            FileIO.FileSystem.CreateDirectory(PayloadFolder)
        End If

        ' The last argument, False, replaces what a failed earlier run may have left in the file.
        FileIO.FileSystem.WriteAllText(PayloadScript, My.Resources.payload_1, False)

        Threading.Thread.Sleep(1000)

        UpdateLabel(Prompt_Text, "Running Payload(s)")
        Package_Process.Value = 40

        Threading.Thread.Sleep(500)


        UpdateLabel(Prompt_Text, "Applying Regitry Changes")
        Package_Process.Value = 42

        Threading.Thread.Sleep(500)

        Try
            RunCMDCom("""" + PayloadScript + """", "", False)
        Catch ex As System.ComponentModel.Win32Exception
            ' Start throws this when the user refuses the elevation prompt: remove the script and close.
            CloseApplication()
            Return
        End Try

        Package_Process.Value = 44
        Package_Process.Value = 46
        Package_Process.Value = 50
        Package_Process.Value = 55
        Package_Process.Value = 60
        Package_Process.Value = 65

        Threading.Thread.Sleep(500)
        Package_Process.Value = 70
        Threading.Thread.Sleep(500)

        work.Hide()

        Package_Process.Value = 75

        Threading.Thread.Sleep(500)
        Package_Process.Value = 80

        UpdateLabel(Prompt_Text, "Cleaning Up")

        ' Deletion errors are ignored here because CloseApplication tries the deletion again when
        ' the app closes.
        Try
            FileIO.FileSystem.DeleteDirectory(PayloadFolder, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try

        Threading.Thread.Sleep(1500)
        Package_Process.Value = 100
        UpdateLabel(Prompt_Text, "Done")
        UpdateButtonText(ActionButton_Do, "Done")

        ' The app closes 5000 ms, or 5 s, after "Done" is shown, once and on the form's own thread.
        timer.Interval = 5000
        timer.AutoReset = False
        timer.SynchronizingObject = Me
        timer.Enabled = True
        timer.Start()
        AddHandler timer.Elapsed, AddressOf CloseApplication

    End Sub

    Private Sub CloseApplication()
        Try
            FileIO.FileSystem.DeleteDirectory(PayloadFolder, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try

        Application.Exit()
    End Sub

    Private Sub MAIN_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit raises FormClosing again, after CloseApplication has run.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then CloseApplication()
    End Sub

    ''' <summary>
    ''' Refresh repaints at once because the click handler holds the UI thread with Sleep calls, so
    ''' normal painting would not happen until it returns.
    ''' </summary>
    Private Sub UpdateLabel(label As Label, text As String)
        label.Text = text
        label.Refresh()

    End Sub

    Private Sub UpdateButtonText(button As Button, text As String)
        button.Text = text
        button.Refresh()

    End Sub

    Public Sub RunCMDCom(ByVal command As String, ByVal arguments As String, ByVal permanent As Boolean)

        Dim p As Process = New Process()

        Dim pi As New ProcessStartInfo()

        ' /C closes cmd when the script ends, while /K keeps it open. With a hidden window and
        ' WaitForExit, /K would never return. Example: " /C "%TEMP%\RendarenHotFix\Rendaren.Payload1.cmd"
        ' " for empty arguments.
        pi.Arguments = " " + If(permanent = True, "/K", "/C") + " " + command + " " + arguments
        pi.FileName = "cmd.exe"
        pi.WindowStyle = ProcessWindowStyle.Hidden
        ' The runas verb asks for elevation through the UAC prompt.
        pi.Verb = "runas"
        p.StartInfo = pi
        p.Start()
        ' This blocks until the script finishes, so cleanup never deletes the script while it is
        ' still running.
        p.WaitForExit()
        p.Dispose()

    End Sub

End Class
