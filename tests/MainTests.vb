Public Class MainTests

    <Fact>
    Public Sub StartRunsThePreTestsAndEnablesTheButton()
        Dim form As New MAIN()
        form.Show()

        Assert.Equal("Ready To Run HotFix", form.Controls("Prompt_Text").Text)
        Assert.True(form.Controls("ActionButton_Do").Enabled)
        Assert.Equal("Run HotFix", form.Controls("ActionButton_Do").Text)
        Assert.Equal("Windows 7 or Newer", form.Controls("REQ_WINVersion").Text)
        Assert.Equal("No Memory Requirments", form.Controls("REQ_Memory").Text)
        Assert.Equal(20, CType(form.Controls("Package_Process"), ProgressBar).Value)
        form.Hide()
    End Sub

    <Fact>
    Public Sub CloseRemovesTheFolderAndEndsTheProgram()
        FileIO.FileSystem.CreateDirectory("C:\RendarenHotFix")
        FileIO.FileSystem.WriteAllText("C:\RendarenHotFix\stale.cmd", "@echo off", False)
        Dim form As New MAIN()
        form.Show()
        form.Close()
        Assert.False(FileIO.FileSystem.DirectoryExists("C:\RendarenHotFix"))
        Assert.True(form.IsDisposed)

        ' With no folder left, CloseApplication's deletion error is ignored.
        Dim again As New MAIN()
        again.Show()
        again.Close()
        Assert.True(again.IsDisposed)
    End Sub

End Class
