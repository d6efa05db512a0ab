''' <summary>
''' Tests the program's own-update path. The home window's UpdateTimer starts a check of the
''' server's version, which records that version in NewVersion. For a newer version the check shows
''' App_Update, unless NeverUpdate is set. In App_Update, Install later hides the offer for the
''' delay picked in SelectedTime, while index 3 saves NeverUpdate instead. Install now opens
''' App_Update_OK, which downloads the setup as GalleRix Setup.exe, starts it and then closes every
''' form.
''' </summary>
Public Class UpdateTests
    <Fact>
    Sub A_newer_version_on_the_server_offers_the_update()
        Run(Sub()
                CopyLists()
                Forms.Home_Form.Show()
                Assert.True(WaitFor(Function() Shown(Of App_Update)() IsNot Nothing))
                ' NewVersion holds the version that the server offered.
                Assert.Equal("9.9", Settings.NewVersion)
            End Sub)
    End Sub

    <Fact>
    Sub The_same_version_offers_nothing()
        Run(Sub()
                CopyLists()
                Dim home = Forms.Home_Form
                ' The check runs once the same version stands in version.txt.
                home.UpdateTimer.Stop()
                home.Show()
                ' UpdateApp must be idle before version.txt is written, so that the check
                ' triggered by the restarted timer is the one that reads the file.
                Assert.True(WaitFor(Function() Not home.UpdateApp.IsBusy))
                ' Line one is the running version and line two is 1.0; the check stores 1.0 in
                ' NewVersion without offering anything.
                File.WriteAllText("version.txt", GalleRix.My.MyProject.Application.Info.Version.ToString() & vbLf & "1.0" & vbLf)
                home.UpdateTimer.Start()
                ' The timer disables itself once its check has run, which must happen within three
                ' seconds here.
                Assert.True(WaitFor(Function() Not home.UpdateTimer.Enabled, 3))
                Assert.Equal("1.0", Settings.NewVersion)
                Assert.Null(Shown(Of App_Update)())
            End Sub)
    End Sub

    <Fact>
    Sub A_version_file_that_the_server_lacks_offers_nothing()
        Run(Sub()
                CopyLists()
                Settings.Server = Address & "download_center/"
                Forms.Home_Form.Show()
                Assert.False(WaitFor(Function() Shown(Of App_Update)() IsNot Nothing, 2.5))
            End Sub)
    End Sub

    <Fact>
    Sub NeverUpdate_offers_nothing()
        Run(Sub()
                CopyLists()
                Settings.NeverUpdate = True
                Forms.Home_Form.Show()
                Assert.False(WaitFor(Function() Shown(Of App_Update)() IsNot Nothing, 2.5))
                ' With NeverUpdate set, the version is still fetched and stored; only the offer is
                ' withheld.
                Assert.Equal("9.9", Settings.NewVersion)
            End Sub)
    End Sub

    <Fact>
    Sub The_offer_shows_the_patch_note_and_Install_later_hides_it_for_the_chosen_delay()
        Run(Sub()
                AfterSplash()
                Dim offer = Forms.App_Update
                offer.Show()
                Assert.True(WaitFor(Function() offer.RichTextBox1.Text.Trim() = Served("mstore/update/patchnote.EN.txt").Trim()))
                ' Index 1 sets a delay of 1800000 ms, that is 30 minutes, as checked below.
                offer.SelectedTime.SelectedIndex = 1
                offer.Cancel_Button.PerformClick()
                Assert.False(offer.Visible)
                Assert.True(offer.SleepTimer.Enabled)
                Assert.Equal(1800000, offer.SleepTimer.Interval)
            End Sub)
    End Sub

    <Fact>
    Sub Never_sets_NeverUpdate_and_Install_now_opens_the_download()
        Run(Sub()
                AfterSplash()
                Forms.App_Update.Show()
                ' Index 3 is the Never choice.
                Forms.App_Update.SelectedTime.SelectedIndex = 3
                Forms.App_Update.Cancel_Button.PerformClick()
                Assert.True(Settings.NeverUpdate)
                Assert.Null(Shown(Of App_Update)())

                Settings.NeverUpdate = False
                Forms.App_Update.Show()
                Forms.App_Update.OK_Button.PerformClick()
                Assert.NotNull(Shown(Of App_Update_OK)())
                Assert.Null(Shown(Of App_Update)())
            End Sub)
    End Sub

    <Fact>
    Sub Never_is_kept_by_the_next_start_when_the_program_ends()
        Run(Sub()
                ' The program runs as its Main runs it; a timer answers the offer, then closes the home window.
                Dim timer As New Windows.Forms.Timer() With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        Dim offer = Shown(Of App_Update)()
                        If offer Is Nothing Then Return
                        timer.Stop()
                        offer.SelectedTime.SelectedIndex = 3
                        offer.Cancel_Button.PerformClick()
                        Forms.Home_Form.Close()
                    End Sub
                timer.Start()
                ' Runs the program through its application framework and returns only once the
                ' program has ended.
                GalleRix.My.MyProject.Application.Run({})
                ' Reload shows that NeverUpdate reached the stored settings before the program
                ' ended.
                Settings.Reload()
                Assert.True(Settings.NeverUpdate)
            End Sub)
    End Sub

    <Fact>
    Sub Update_download_cancelled_shows_the_home_window()
        Run(Sub()
                CopyLists()
                Forms.App_Update_OK.Show()
                Forms.App_Update_OK.Cancel_button.PerformClick()
                Assert.NotNull(Shown(Of Home_Form)())
                ' Pumps messages for a second, so that a late start of the setup would still have
                ' time to write ran.log.
                WaitFor(Function() False, 1)
                Assert.False(File.Exists("ran.log"))
            End Sub)
    End Sub

    <Fact>
    Sub Update_download_starts_the_setup_and_ends_the_program()
        Run(Sub()
                AfterSplash()
                Forms.App_Update_OK.Show()
                ' The setup appends its own path to ran.log once App_Update_OK has started it.
                Assert.True(WaitFor(Function() If(Written("ran.log"), "").Contains("GalleRix Setup.exe")))
                ' The saved setup must have as many characters as the served lastversion.exe.
                Assert.Equal(Served("mstore/update/lastversion.exe").Length, File.ReadAllText("GalleRix Setup.exe").Length)
                ' After starting the setup, the program closes all its forms.
                Assert.True(WaitFor(Function() Application.OpenForms.Count = 0))
            End Sub)
    End Sub
End Class
