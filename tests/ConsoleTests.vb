''' <summary>
''' Drives the console window as a user would. Type waits for the OK button to be enabled, puts a
''' command in CLI_TextBox and clicks OK; each check then reads the transcript in CLI_RTB. The repo
''' commands work on three .mstore lists in the working folder, which "repo update" fetches from the
''' server. "repo download" needs all three lists and saves packages under download/, "repo run"
''' starts them, and "repo clear" removes that folder. Slow commands are checked by using WaitFor on
''' the end of the transcript.
''' </summary>
Public Class ConsoleTests
    Private Shared Sub Type(cli As CLI, command As String)
        ' If the button stays disabled past WaitFor's default of 15 seconds, the test fails here
        ' instead of typing into a busy console.
        Assert.True(WaitFor(Function() cli.CLI_OK_BUTTON.Enabled))
        cli.CLI_TextBox.Text = command
        cli.CLI_OK_BUTTON.PerformClick()
    End Sub

    <Fact>
    Sub The_console_answers_help_cls_access_and_unknown_commands()
        Run(Sub()
                Dim cli = Forms.CLI
                cli.Show()
                Assert.StartsWith("GalleRix CLI version 1.4 Embedded", cli.CLI_RTB.Text)
                Type(cli, "help")
                Assert.Contains("cls: clear your console", cli.CLI_RTB.Text)
                Type(cli, "cls")
                ' cls leaves the transcript fully empty, with no prompt or banner left behind.
                Assert.Equal("", cli.CLI_RTB.Text)
                Type(cli, "access")
                Assert.Contains("access: PERMISSION DENIED.", cli.CLI_RTB.Text)
                Type(cli, "hello")
                Assert.EndsWith("Unknown command. Try 'help' to get a list of possible commands.", cli.CLI_RTB.Text)
                Click(cli.CLI_OpenAbout)
                Assert.NotNull(Shown(Of CLI_About)())
            End Sub)
    End Sub

    <Fact>
    Sub Repo_updates_lists_downloads_runs_and_clears_packages()
        Run(Sub()
                Dim cli = Forms.CLI
                cli.Show()
                Type(cli, "repo download hello")
                Assert.EndsWith("We can't download it, repo isn't updated. (a file is missing)", cli.CLI_RTB.Text)
                Type(cli, "repo update")
                Assert.True(WaitFor(Function() cli.CLI_RTB.Text.EndsWith("Repo is now up to date !")))
                ' Each list in the working folder must equal its served copy; for example, name is
                ' compared between mstore/repo/name.mstore and name.mstore.
                For Each list In {"name", "name_url", "name_extensions"}
                    Assert.Equal(Served("mstore/repo/" & list & ".mstore"), File.ReadAllText(list & ".mstore"))
                Next
                Type(cli, "repo list")
                Assert.Contains("hello" & vbCrLf & "world", cli.CLI_RTB.Text)
                Type(cli, "repo download nothing")
                Assert.EndsWith("Package not found", cli.CLI_RTB.Text)
                Type(cli, "repo download hello")
                Assert.True(WaitFor(Function() cli.CLI_RTB.Text.EndsWith("The file is in download/hello.exe")))
                Assert.Equal(Served("mstore/repo/packages/hello.exe"), File.ReadAllText("download/hello.exe"))
                Type(cli, "repo run hello")
                Assert.Contains("Launched: download/hello.exe", cli.CLI_RTB.Text)
                ' The setup program appends its own path to ran.log. Written gives Nothing while
                ' that file is missing or locked, and If turns that into an empty string so
                ' Contains can be called.
                Assert.True(WaitFor(Function() If(Written("ran.log"), "").Contains("hello.exe")))
                Type(cli, "repo clear")
                Assert.EndsWith("Directory cleared !", cli.CLI_RTB.Text)
                Assert.False(Directory.Exists("download"))
            End Sub)
    End Sub

    <Fact>
    Sub Repo_download_tells_a_missing_list_and_a_package_the_server_lacks()
        Run(Sub()
                Dim cli = Forms.CLI
                cli.Show()
                ' Only two of the three lists exist here, so the download is refused as if the
                ' repo had never been updated.
                File.WriteAllText("name.mstore", "gone" & vbLf)
                File.WriteAllText("name_url.mstore", "http://repo-host.example/mstore/repo/packages/gone.exe" & vbLf)
                Type(cli, "repo download gone")
                Assert.EndsWith("We can't download it, repo isn't updated. (a file is missing)", cli.CLI_RTB.Text)
                File.WriteAllText("name_extensions.mstore", ".exe" & vbLf)
                Type(cli, "repo download gone")
                Assert.True(WaitFor(Function() cli.CLI_RTB.Text.EndsWith("The package you searched isn't available or the server is down.")))
                ' A package that the server lacks must not also report the success line.
                Assert.DoesNotContain("The file is in", cli.CLI_RTB.Text)
            End Sub)
    End Sub
End Class
