Imports System.IO
Imports Mono.Unix.Native

''' <summary>The left menu and the home screen of f1: About us, Help and the maker's pages.</summary>
Public Class MenuTests
    Inherits UiTest

    <Fact>
    Public Sub AboutUsShowsTheBoxInFrontAndAClickHidesIt()
        Forms.f1.Show()
        For Each opener As Control In {Forms.f1.L6, Forms.f1.P11}
            Click(opener)
            Assert.True(Forms.f1.Label1.Visible)
            ' Child index 0 is the front of f1's controls, where BringToFront puts Label1.
            Assert.Equal(0, Forms.f1.Controls.GetChildIndex(Forms.f1.Label1))
            Click(Forms.f1.Label1)
            Assert.False(Forms.f1.Label1.Visible)
        Next
        Click(Forms.f1.L6)
        ' L1 leads into the meter and hides the About box on the way.
        Click(Forms.f1.L1)
        Assert.False(Forms.f1.Label1.Visible)
    End Sub

    <Fact>
    Public Sub HelpShowsTheThreeStepsInAMessageBox()
        Forms.f1.Show()
        For Each opener As Control In {Forms.f1.l3, Forms.f1.p5}
            Dim message As String = MessageShownBy(Sub() Click(opener))
            Assert.StartsWith("Help: Step 1", message)
            Assert.Contains("Step 2", message)
            Assert.Contains("Step 3", message)
        Next
    End Sub

    ''' <summary>What the browser stand-in (stubs/xdg-open, put first on PATH) prints while the action runs.</summary>
    Private Shared Function Browsed(ByVal action As Action) As String
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim printed As String = Path.GetTempFileName()
        ' The temp file is opened for writing and made standard output, fd 1, so the stub started
        ' as a child process writes into it; dup keeps the old fd 1 so it can be put back.
        Dim output As Integer = Syscall.open(printed, OpenFlags.O_WRONLY)
        Dim standardOutput As Integer = Syscall.dup(1)
        ' Flushing first keeps text already buffered for the console out of the file.
        Console.Out.Flush()
        Syscall.dup2(output, 1)
        Try
            action()
            ' The browser process runs on its own, so the file is polled every 50 ms for up to 5
            ' seconds until something is written.
            Dim limit As Date = Now.AddSeconds(5)
            Do While New FileInfo(printed).Length = 0 AndAlso Now < limit
                Threading.Thread.Sleep(50)
            Loop
        Finally
            ' Runs even when the action throws, so later tests write to the real standard output
            ' again.
            Syscall.dup2(standardOutput, 1)
            Syscall.close(standardOutput)
            Syscall.close(output)
        End Try
        ' Trim drops any trailing line end.
        Return File.ReadAllText(printed).Trim()
    End Function

    <Fact>
    Public Sub EachLinkHandsItsAddressToTheBrowser()
        Forms.f1.Show()
        For Each link As Control In {Forms.f1.l4, Forms.f1.p7, Forms.f1.Label20}
            Assert.Equal("https://twitter.com/ExamplePage", Browsed(Sub() Click(link)))
        Next
        For Each link As Control In {Forms.f1.l5, Forms.f1.p9, Forms.f1.Label16}
            Assert.Equal("https://www.facebook.com/examplepage", Browsed(Sub() Click(link)))
        Next
    End Sub
End Class
