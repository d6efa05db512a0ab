''' <summary>
''' Tests the settings dialog, which opens modally from the home window's settings button.
''' InSettings runs the test body from Modal's timer once the dialog's licence text equals the
''' served file for the current language. The lines after InSettings run only once the dialog has
''' closed. OK checks the server address before saving anything, and Cancel closes without saving.
''' </summary>
Public Class SettingsTests
    ''' <summary>Opens Settings from the home window and runs inDialog once its licence text is in.</summary>
    Private Sub InSettings(inDialog As Action(Of Settings_Dialog))
        ' A visible home window is required, so every test calls ShowHome first.
        Dim home = Shown(Of Home_Form)()
        Modal(Sub() home.SettingsButton_HF.PerformClick(),
              Sub(dialog)
                  Dim form = Forms.Settings_Dialog
                  Assert.Same(form, dialog)
                  ' The licence file follows Language; for example, EN gives
                  ' mstore/lisence/liscence.EN.txt. Trim ignores differences in leading and
                  ' trailing whitespace.
                  Assert.True(WaitFor(Function() form.RichTextBox1.Text.Trim() = Served("mstore/lisence/liscence." & Settings.Language & ".txt").Trim()))
                  inDialog(form)
              End Sub)
    End Sub

    <Fact>
    Sub Settings_shows_the_setup_slides_its_options_and_OK_saves_and_reopens_the_home_window()
        Run(Sub()
                Dim home = ShowHome()
                ' This is set after ShowHome, because CopyLists saves Address as the server.
                Settings.Server = "http://appserver.example/"
                InSettings(
                      Sub(form)
                          Assert.Equal("http://appserver.example/", form.SelectServer_Settings.Text)
                          Assert.Equal(GalleRix.My.MyProject.Computer.Info.OSFullName, form.OSName_Settings.Text)
                          Assert.True(form.remindme_box.Checked)
                          Assert.NotNull(form.PictureBox1.Image)
                          form.Option_Settings.PerformClick()
                          Assert.True(WaitFor(Function() form.TabControl1.Visible))
                          ' Opening is waited for through TabControl1.Visible and closing through
                          ' the height, since each completes only after more messages are pumped.
                          Assert.Equal(464, form.Height)
                          Assert.Equal("Options <<", form.Option_Settings.Text)
                          form.Option_Settings.PerformClick()
                          Assert.True(WaitFor(Function() form.Height = 244))
                          Assert.False(form.TabControl1.Visible)
                          form.Language_FR.Checked = True
                          ' Unchecking the reminder is what saves NeverUpdate as True.
                          form.remindme_box.Checked = False
                          form.OK_Button.PerformClick()
                      End Sub)
                Assert.Null(Shown(Of Settings_Dialog)())
                ' Reload reads the stored values back, so these checks prove that OK saved them
                ' and did not just change them in memory.
                Settings.Reload()
                Assert.Equal("FR", Settings.Language)
                Assert.True(Settings.NeverUpdate)
                ' A hidden Invisible form must remain, since it keeps the program running while
                ' the home window is away.
                Assert.NotNull(Application.OpenForms.OfType(Of Invisible)().SingleOrDefault(Function(f) Not f.Visible))
                ' Mono ignores Close on a form that a modal dialog disables: the home window stays.
                Assert.Same(home, Shown(Of Home_Form)())
            End Sub)
    End Sub

    <Fact>
    Sub OK_without_an_http_or_ftp_server_shows_the_error_and_saves_nothing()
        Run(Sub()
                ShowHome()
                InSettings(
                      Sub(form)
                          ' The server list offers only its own entries: the default server is not one.
                          Assert.Equal("", form.SelectServer_Settings.Text)
                          form.Language_FR.Checked = True
                          form.OK_Button.PerformClick()
                      End Sub)
                Settings.Reload()
                ' Nothing was saved: the server and the language keep the values that AfterSplash
                ' stored.
                Assert.Equal(Address, Settings.Server)
                Assert.Equal("EN", Settings.Language)
                ' The message is already in French, the language that was chosen but not saved.
                Assert.Equal("Le serveur ne peux pas être enregistré. L'URL doit mener à un serveur HTTP(S) ou FTP(S) valide.", Forms.Error_Form.RichTextBox1.Text)
                Assert.NotNull(Shown(Of Error_Form)())
            End Sub)
    End Sub

    <Fact>
    Sub Cancel_closes_without_saving_and_CLI_opens_the_console()
        Run(Sub()
                ShowHome()
                InSettings(
                      Sub(form)
                          ' The CLI button opens the console, which stays shown after the dialog
                          ' is cancelled.
                          form.CLI_Settings.PerformClick()
                          form.Language_FR.Checked = True
                          form.Cancel_Button.PerformClick()
                      End Sub)
                Assert.Null(Shown(Of Settings_Dialog)())
                Assert.Equal("EN", Settings.Language)
                Assert.NotNull(Shown(Of CLI)())
            End Sub)
    End Sub
End Class
