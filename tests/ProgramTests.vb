<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ProgramTests

    <Fact>
    Public Sub StartedProgramKeepsRunning()
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "codefort.exe") & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Using program As Process = Process.Start(info)
            Threading.Thread.Sleep(5000)
            Dim running As Boolean = Not program.HasExited
            If running Then program.Kill()
            program.WaitForExit()
            Dim output As String = program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd()
            Assert.True(running, output)
            Assert.DoesNotContain("Exception", output)
        End Using
    End Sub

    <Fact>
    Public Sub SplashFadesInAndOutBeforeTheMainWindow()
        Assert.Equal({"splash shown", "fade in", "fade out", "splash closed", "main shown"}, ShowMainWindow())
    End Sub

    <Fact>
    Public Sub SplashOffGoesStraightToTheMainWindow()
        Preferences.NormalMode = False
        Try
            Assert.Equal({"splash shown", "splash closed", "main shown"}, ShowMainWindow())
        Finally
            Preferences.NormalMode = True
        End Try
    End Sub

    Private Shared Function ShowMainWindow() As List(Of String)
        Dim seen As New List(Of String)
        Dim splash As SplashForm = Global.___codefort.My.Forms.SplashForm
        AddHandler splash.HandleCreated, Sub() seen.Add("splash shown")
        Dim opacity As Double = 0
        AddHandler splash.Timer1.Tick,
            Sub()
                Dim fade As String = If(splash.Opacity > opacity, "fade in", If(splash.Opacity < opacity, "fade out", Nothing))
                If fade IsNot Nothing AndAlso Not seen.Contains(fade) Then seen.Add(fade)
                opacity = splash.Opacity
            End Sub
        AddHandler splash.FormClosed, Sub() seen.Add("splash closed")
        Dim main As MainForm2 = Global.___codefort.My.Forms.MainForm2
        AddHandler main.Shown, Sub() seen.Add("main shown")
        main.Show()
        Dim deadline As DateTime = DateTime.Now.AddSeconds(20)
        While Not seen.Contains("main shown") AndAlso DateTime.Now < deadline
            Application.DoEvents()
        End While
        Assert.True(main.Visible)
        Global.___codefort.My.Forms.MainForm2 = Nothing
        Global.___codefort.My.Forms.SplashForm = Nothing
        Return seen
    End Function

End Class
