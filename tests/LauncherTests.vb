<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job of the launcher, each started as a user starts it: Form1.Main in a folder that
''' holds the game's stand-in, whose doom3.log shows what the launcher passed to the game.
''' </summary>
Public Class LauncherTests

    ''' <summary>
    ''' The line the stand-in logs for the launcher's arguments: they arrive split, without the
    ''' leading space, and Mono's Process.Start drops a single backslash, so profiles\player1
    ''' arrives as profilesplayer1.
    ''' </summary>
    Private Shared Function Arrives(ByVal arguments As String) As String
        Return arguments.Trim().Replace("\", "")
    End Function

    <Fact>
    Public Sub StartOpensTheBorderlessMainWindow()
        Using launcher As New Launcher()
            ' The Launcher constructor already waited for the visible Form1, so this returns at
            ' once with that window.
            Dim main As Form1 = launcher.Window(Of Form1)()
            Assert.Equal(FormBorderStyle.None, main.FormBorderStyle)
            Assert.NotNull(main.BackgroundImage)
        End Using
    End Sub

    <Theory>
    <InlineData(False, " +set r_fullscreen 1")>
    <InlineData(True, " +set r_fullscreen 0")>
    Public Sub StartGameLaunchesWithTheWindowSettingAndCloses(ByVal inWindow As Boolean, ByVal arguments As String)
        Using launcher As New Launcher()
            ' Ticking checkbox1 is what the True row expects to turn r_fullscreen 1 into 0.
            If inWindow Then launcher.Click(Of Form1)("checkbox1")
            launcher.Click(Of Form1)("startgame")
            ' Log(1) polls for up to 20 seconds, and comparing a one-element array also fails if a
            ' second launch was logged.
            Assert.Equal({Arrives(arguments)}, launcher.Log(1))
            ' Ended joins the UI thread, so it is True only if the launch made Form1.Main return.
            Assert.True(launcher.Ended())
        End Using
    End Sub

    <Fact>
    Public Sub MapEditorLaunchesTheEditorAndCloses()
        Using launcher As New Launcher()
            launcher.Click(Of Form1)("mapeditor")
            ' This expected line has no leading space and no backslash, so it is compared without
            ' Arrives; "+editor" follows the fullscreen setting with no space.
            Assert.Equal({"+set r_fullscreen 0+editor"}, launcher.Log(1))
            Assert.True(launcher.Ended())
        End Using
    End Sub

    <Fact>
    Public Sub MissingGameWarnsFromEachWindowAndKeepsItOpen()
        Using launcher As New Launcher(withGame:=False)
            ' Without doom3.exe in the fresh folder, each button must show errorscreen instead of
            ' launching, and returnapp must close it before Form1 takes the next click.
            For Each button In {"startgame", "mapeditor"}
                launcher.Click(Of Form1)(button)
                launcher.Click(Of errorscreen)("returnapp")
                Assert.True(launcher.IsClosed(Of errorscreen)())
            Next
            launcher.Click(Of Form1)("pfselect")
            launcher.Click(Of profiles)("pf1")
            launcher.Click(Of errorscreen)("returnapp")
            Assert.True(launcher.IsClosed(Of errorscreen)())
            ' profiles stays open after its warning, so pfrtn is still needed to close it.
            launcher.Click(Of profiles)("pfrtn")
            Assert.True(launcher.IsClosed(Of profiles)())
            launcher.Click(Of Form1)("lvlselect")
            launcher.Click(Of levelselect)("Button1")
            launcher.Click(Of errorscreen)("returnapp")
            Assert.True(launcher.IsClosed(Of errorscreen)())
            Assert.True(launcher.Window(Of levelselect)().Visible)
            Assert.False(File.Exists("doom3.log"))
        End Using
    End Sub

    <Fact>
    Public Sub ProfileSelectLaunchesEachProfileAndReturnDoesNot()
        Using launcher As New Launcher()
            launcher.Click(Of Form1)("pfselect")
            ' Returning first must log nothing, or Log(n) below would count it as a launch.
            launcher.Click(Of profiles)("pfrtn")
            Assert.True(launcher.IsClosed(Of profiles)())
            For n = 1 To 4
                launcher.Click(Of Form1)("pfselect")
                ' Only the fourth round ticks the window box, so only player4 expects r_fullscreen
                ' 0.
                If n = 4 Then launcher.Click(Of profiles)("checkbox1")
                launcher.Click(Of profiles)("pf" & n)
                Assert.True(launcher.IsClosed(Of profiles)())
                ' Waiting for line n before the next round keeps the launches in click order in
                ' the log.
                launcher.Log(n)
            Next
            Assert.Equal({Arrives("+set fs_game profiles\player1 +set r_fullscreen 1"),
                          Arrives("+set fs_game profiles\player2 +set r_fullscreen 1"),
                          Arrives("+set fs_game profiles\player3 +set r_fullscreen 1"),
                          Arrives("+set fs_game profiles\player4 +set r_fullscreen 0")}, launcher.Log(4))
            ' Unlike startgame, a profile launch leaves Form1 open.
            Assert.True(launcher.Window(Of Form1)().Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LevelSelectLaunchesTheChosenLevelWithProfileAndWindowSetting()
        Using launcher As New Launcher()
            launcher.Click(Of Form1)("lvlselect")
            launcher.Click(Of levelselect)("lsclose")
            Assert.True(launcher.IsClosed(Of levelselect)())
            launcher.Click(Of Form1)("lvlselect")
            launcher.Click(Of levelselect)("profile2")
            launcher.Click(Of levelselect)("checkwindow")
            ' Button2 launches alphalabs1 with profile2 in a window; Button1 below launches admin,
            ' and profile5 adds no fs_game.
            launcher.Click(Of levelselect)("Button2")
            Assert.True(launcher.IsClosed(Of levelselect)())
            ' Waiting for the first line keeps the second launch after it in the log.
            launcher.Log(1)
            launcher.Click(Of Form1)("lvlselect")
            launcher.Click(Of levelselect)("profile5")
            launcher.Click(Of levelselect)("Button1")
            Assert.True(launcher.IsClosed(Of levelselect)())
            ' Log(2) returning exactly these two lines also shows that lsclose launched nothing.
            Assert.Equal({Arrives(" +set fs_game profiles\player2 +set r_fullscreen 0 +devmap game\alphalabs1.map"),
                          Arrives(" +set r_fullscreen 1 +devmap game\admin.map")}, launcher.Log(2))
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensFromMainWindowAndProfileSelectAndOkClosesIt()
        Using launcher As New Launcher()
            launcher.Click(Of Form1)("aboutlbl")
            launcher.Click(Of about)("Button1")
            Assert.True(launcher.IsClosed(Of about)())
            launcher.Click(Of Form1)("pfselect")
            launcher.Click(Of profiles)("aboutlbl")
            launcher.Click(Of about)("Button1")
            Assert.True(launcher.IsClosed(Of about)())
            ' Closing about returns to profiles, which must still be shown.
            Assert.True(launcher.Window(Of profiles)().Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheLauncher()
        Using launcher As New Launcher()
            ' exitapp must end Form1.Main, which Ended checks by joining the UI thread for up to
            ' 20 seconds.
            launcher.Click(Of Form1)("exitapp")
            Assert.True(launcher.Ended())
        End Using
    End Sub
End Class
