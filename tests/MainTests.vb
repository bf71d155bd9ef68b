''' <summary>
''' Drives the MAIN form through showing, closing and clicking its action button, then checks
''' control texts, the progress bar, a shared temp folder and a cmd.exe.log file in the working
''' directory. The close test and both run tests expect the Folder path to be gone afterward. The
''' successful run test pumps messages until the form disposes itself. The failing run test empties
''' PATH around the click and restores it afterward.
''' </summary>
Public Class MainTests
    ''' <summary>
    ''' Shared by the tests; the close test creates it with a stale file first, so its removal is
    ''' what the assertions prove.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "RendarenHotFix")

    <Fact>
    Public Sub StartRunsThePreTestsAndEnablesTheButton()
        Dim form As New MAIN()
        form.Show()

        Assert.Equal("Ready To Run HotFix", form.Controls("Prompt_Text").Text)
        Assert.True(form.Controls("ActionButton_Do").Enabled)
        Assert.Equal("Run HotFix", form.Controls("ActionButton_Do").Text)
        Assert.Equal("Windows 7 or Newer", form.Controls("REQ_WINVersion").Text)
        Assert.Equal("No Memory Requirments", form.Controls("REQ_Memory").Text)
        ' After Show alone the bar sits at 20; the run test expects 100 once the click completes.
        Assert.Equal(20, CType(form.Controls("Package_Process"), ProgressBar).Value)
        form.Hide()
    End Sub

    <Fact>
    Public Sub CloseRemovesTheFolderAndEndsTheProgram()
        FileIO.FileSystem.CreateDirectory(Folder)
        FileIO.FileSystem.WriteAllText(IO.Path.Combine(Folder, "stale.cmd"), "@echo off", False)
        Dim form As New MAIN()
        form.Show()
        form.Close()
        Assert.False(FileIO.FileSystem.DirectoryExists(Folder))
        Assert.True(form.IsDisposed)

        ' With no folder left, CloseApplication's deletion error is ignored.
        Dim again As New MAIN()
        again.Show()
        again.Close()
        Assert.True(again.IsDisposed)
    End Sub

    <Fact>
    Public Sub RunHotFixRunsThePayloadCleansUpAndCloses()
        ' Clears the previous log, which File.Delete allows when the file is absent, so the
        ' assertions read only what this run writes.
        IO.File.Delete("cmd.exe.log")
        Dim form As New MAIN()
        form.Show()
        CType(form.Controls("ActionButton_Do"), Button).PerformClick()

        Assert.Equal("Done", form.Controls("Prompt_Text").Text)
        Assert.Equal("Done", form.Controls("ActionButton_Do").Text)
        Assert.Equal(100, CType(form.Controls("Package_Process"), ProgressBar).Value)
        Assert.False(FileIO.FileSystem.DirectoryExists(Folder))
        Dim log As String = IO.File.ReadAllText("cmd.exe.log")
        Assert.Contains("/C " & IO.Path.Combine(Folder, "Rendaren.Payload1.cmd"), log)
        For Each version In {"15.0", "16.0"}
            Assert.Contains("reg add ""HKCU\Software\Microsoft\Office\" & version & "\Common\Contactcard"" /v TurnOnLegacyGALDialog /t REG_DWORD /d 1 /f", log)
        Next

        ' The form is still open when the click returns, so the test pumps messages for up to 10
        ' seconds rather than asserting disposal at once.
        Dim deadline As Date = Date.Now.AddSeconds(10)
        While Not form.IsDisposed AndAlso Date.Now < deadline
            Application.DoEvents()
        End While
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub RunHotFixThatCannotStartTheScriptCleansUpAndCloses()
        ' Start fails here as it does when the user refuses the elevation prompt.
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        ' With PATH empty the script cannot start. The Finally block restores PATH even if the
        ' click throws, so later tests are unaffected.
        Environment.SetEnvironmentVariable("PATH", "")
        Dim form As New MAIN()
        Try
            form.Show()
            CType(form.Controls("ActionButton_Do"), Button).PerformClick()
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try

        Assert.False(FileIO.FileSystem.DirectoryExists(Folder))
        Assert.True(form.IsDisposed)
    End Sub

End Class
