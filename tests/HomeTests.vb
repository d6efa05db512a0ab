''' <summary>
''' Checks the home window on catalogue lists that ShowHome or CopyLists copies into the working
''' folder, with the window's own update timer stopped. Each download button opens a save dialog
''' that Answer fills with a path in the working folder and confirms. AssertDownloaded then waits
''' for the download panel to hide and compares the saved file with the served one. Only one
''' download runs at a time, Cancel_Download deletes the partial file, and the page buttons select
''' tabs 1, 2 and 4 of HF_TabControl.
''' </summary>
Public Class HomeTests
    <Fact>
    Sub Home_window_shows_the_catalogue_names_in_the_chosen_language()
        Run(Sub()
                ' CopyLists saves Language as EN, so FR must be set after it.
                CopyLists()
                Settings.Language = "FR"
                Dim home = Forms.Home_Form
                home.Show()
                Assert.Equal("Home R1", home.Title_R_1.Text)
                Assert.Equal("Home E1", home.Title_E_1.Text)
                Assert.Equal("Accueil", home.HomeButton_HF.Text)
                Assert.Equal("Télécharger", home.Download_R_1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The panel hides at the end of any download, so only the file comparison shows that it
    ''' succeeded.
    ''' </summary>
    Private Sub AssertDownloaded(home As Home_Form, saved As String, served As String)
        Assert.True(WaitFor(Function() Not home.Download_Panel.Visible))
        Assert.Equal(Server.Served("mstore/apps/" & served), File.ReadAllText(saved))
    End Sub

    <Fact>
    Sub Home_page_download_saves_the_file_where_the_user_chose()
        Run(Sub()
                Dim home = ShowHome()
                Answer(Sub() home.Download_R_1.PerformClick())
                ' The offered name joins the catalogue title with the served file's extension:
                ' Home R1 and r1.zip give Home R1.zip.
                Assert.Equal("Home R1.zip", home.DownloadingName.Text)
                AssertDownloaded(home, "Home R1.zip", "r1.zip")
                Assert.Equal("100 %", home.DownloadPercent.Text)
                Assert.Equal("Now you can launch Home R1 !", home.MIcon.BalloonTipText)
            End Sub)
    End Sub

    <Fact>
    Sub Apps_page_shows_the_apps_and_downloads_one()
        Run(Sub()
                Dim home = ShowHome()
                home.AppsButton_HF.PerformClick()
                Assert.Equal(1, home.HF_TabControl.SelectedIndex)
                Assert.Equal("App 1", home.App_Label1.Text)
                Assert.Equal(Address & "mstore/apps/icon/apps1.png", home.App_Box1.ImageLocation)
                Answer(Sub() home.App_Download1.PerformClick())
                AssertDownloaded(home, "App 1.txt", "apps1.txt")
            End Sub)
    End Sub

    <Fact>
    Sub Updates_page_shows_the_updates_and_downloads_one()
        Run(Sub()
                Dim home = ShowHome()
                home.UpdateButton_HF.PerformClick()
                Assert.Equal(2, home.HF_TabControl.SelectedIndex)
                Assert.Equal("Update 1", home.UpdateLabel1.Text)
                Answer(Sub() home.Update_Download2.PerformClick())
                AssertDownloaded(home, "Update 2.zip", "update2.zip")
            End Sub)
    End Sub

    <Fact>
    Sub Downloads_toggles_the_panel_while_a_download_runs_and_says_when_none_does()
        Run(Sub()
                Dim home = ShowHome()
                Answer(Sub() home.Download_R_2.PerformClick())
                ' While a download runs, the button only toggles the panel: the first click hides
                ' it and the second shows it again.
                home.Downloads_Button.PerformClick()
                Assert.False(home.Download_Panel.Visible)
                home.Downloads_Button.PerformClick()
                Assert.True(home.Download_Panel.Visible)
                home.Cancel_Download.PerformClick()
                Assert.True(WaitFor(Function() Not home.Download_Panel.Visible))
                ' With nothing running, the button shows a message box instead; Answer clicks OK
                ' and returns the box's text.
                Assert.Equal("No download in progress.", Answer(Sub() home.Downloads_Button.PerformClick(), "OK"))
            End Sub)
    End Sub

    <Fact>
    Sub A_running_download_refuses_a_second_and_cancel_deletes_the_partial_file()
        Run(Sub()
                Dim home = ShowHome()
                Answer(Sub() home.Download_R_2.PerformClick())
                ' The target file exists as soon as the download starts, before it is complete.
                Assert.True(File.Exists("Home R2.txt"))
                Assert.Equal("GalleRix can't download more than one file at the same time for the moment.",
                             Answer(Sub() home.Download_R_1.PerformClick(), "OK"))
                home.Cancel_Download.PerformClick()
                Assert.True(WaitFor(Function() Not home.Download_Panel.Visible))
                ' Cancel removed the partial file, and the refused second download never created
                ' its own.
                Assert.False(File.Exists("Home R2.txt"))
                Assert.False(File.Exists("Home R1.zip"))
            End Sub)
    End Sub

    <Fact>
    Sub A_download_that_the_server_lacks_shows_the_error()
        Run(Sub()
                Dim home = ShowHome()
                Answer(Sub() home.Download_R_3.PerformClick())
                Assert.True(WaitFor(Function() Shown(Of Error_Form)() IsNot Nothing))
                ' R3's file is missing on the server, so the error window carries the HTTP status.
                Assert.Contains("404", Forms.Error_Form.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Repository_shows_its_tab()
        Run(Sub()
                Dim home = ShowHome()
                home.Repository_Button.PerformClick()
                ' The browser has no engine under Mono: where it was pointed is not kept.
                Assert.Equal(4, home.HF_TabControl.SelectedIndex)
            End Sub)
    End Sub
End Class
