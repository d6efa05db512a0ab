''' <summary>
''' Follows the program's start. The splash screen resets Server, Language and OSShortName, deletes
''' a leftover setup file, and then either reports a lost connection in Error_Form or hands on to
''' Updating_Repo. Updating_Repo fetches alist, elist and ulist from mstore/apps/data on the chosen
''' server and opens the home window. If the server address is unusable or lacks the lists, it shows
''' the address or the HTTP status in Error_Form instead. Tests that must see a form not appear pump
''' messages for a fixed time first.
''' </summary>
Public Class StartTests
    <Fact>
    Sub Splash_defaults_the_settings_and_ends_in_the_error_window_without_network()
        Run(Sub()
                ' A server other than Address is set, so the check below can show that the splash
                ' replaced it.
                Settings.Server = "http://legacy-host.example/"
                ' An empty leftover setup file, which the splash is expected to delete.
                File.WriteAllText("GalleRix Setup.exe", "")
                ' Offline binds a hosts file in which only localhost resolves, so the splash
                ' cannot reach the network.
                Offline(Sub()
                            Forms.SplashScreen1.Show()
                            Assert.True(WaitFor(Function() Shown(Of Error_Form)() IsNot Nothing))
                        End Sub)
                Assert.Equal(Server.Address, Settings.Server)
                Assert.Equal("EN", Settings.Language)
                Assert.Equal("NONE", Settings.OSShortName)
                Assert.False(File.Exists("GalleRix Setup.exe"))
                Assert.Equal("Error: Can't connect to internet.", Forms.Error_Form.Error_Label.Text)
                Assert.Null(Shown(Of SplashScreen1)())
            End Sub)
    End Sub
End Class

Public Class CatalogueTests
    <Fact>
    Sub Splash_opens_the_catalogue_update_when_the_name_resolves()
        Run(Sub()
                Forms.SplashScreen1.Show()
                Assert.True(WaitFor(Function() Shown(Of Updating_Repo)() IsNot Nothing))
                Assert.Null(Shown(Of SplashScreen1)())
                ' Its result is ignored, so this test passes whether or not the home window
                ' appears.
                WaitFor(Function() Shown(Of Home_Form)() IsNot Nothing)
            End Sub)
    End Sub

    <Fact>
    Sub Updating_Repo_fetches_the_three_lists_then_opens_the_home_window()
        Run(Sub()
                Settings.Server = Address
                Forms.Updating_Repo.Show()
                Assert.True(WaitFor(Function() Shown(Of Home_Form)() IsNot Nothing))
                For Each list In {"alist", "elist", "ulist"}
                    Assert.Equal(Served("mstore/apps/data/" & list & ".mstore"), File.ReadAllText(list & ".mstore"))
                Next
                Assert.Null(Shown(Of Updating_Repo)())
            End Sub)
    End Sub

    <Fact>
    Sub Updating_Repo_with_an_unusable_server_address_shows_the_error()
        Run(Sub()
                ' An address with no scheme cannot be fetched from, and the error text names it.
                Settings.Server = "main-host.example"
                Forms.Updating_Repo.Show()
                Assert.True(WaitFor(Function() Shown(Of Error_Form)() IsNot Nothing))
                Assert.Contains("main-host.example", Forms.Error_Form.RichTextBox1.Text)
                Assert.Null(Shown(Of Updating_Repo)())
                Assert.Null(Shown(Of Home_Form)())
            End Sub)
    End Sub

    <Fact>
    Sub Updating_Repo_with_a_server_that_lacks_the_lists_shows_the_error()
        Run(Sub()
                Settings.Server = Address & "download_center/"
                Forms.Updating_Repo.Show()
                Assert.True(WaitFor(Function() Shown(Of Error_Form)() IsNot Nothing))
                Assert.Contains("404", Forms.Error_Form.RichTextBox1.Text)
                ' Pumps messages for one second, because the home window must stay closed for some
                ' time after the error, not only at the moment the error shows.
                WaitFor(Function() False, 1)
                Assert.Null(Shown(Of Home_Form)())
            End Sub)
    End Sub

    <Fact>
    Sub Error_Form_shows_its_message_and_closes_on_OK()
        Run(Sub()
                ' The error title follows Language, so FR gives Erreur.
                Settings.Language = "FR"
                Forms.Error_Form.RichTextBox1.Text = "message"
                Forms.Error_Form.Show()
                Assert.Equal("Erreur", Forms.Error_Form.Error_Label.Text)
                Forms.Error_Form.Button1.PerformClick()
                Assert.True(WaitFor(Function() Shown(Of Error_Form)() Is Nothing))
            End Sub)
    End Sub
End Class
