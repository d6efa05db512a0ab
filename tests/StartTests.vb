Public Class StartTests
    <Fact>
    Sub Splash_defaults_the_settings_and_ends_in_the_error_window_without_network()
        Run(Sub()
                Settings.Server = "http://legacy-host.example/"
                File.WriteAllText("GalleRix Setup.exe", "")
                Offline(Sub()
                            Forms.SplashScreen1.Show()
                            Assert.True(WaitFor(Function() Shown(Of Error_Form)() IsNot Nothing))
                        End Sub)
                Assert.Equal("http://main-host.example/", Settings.Server)
                Assert.Equal("EN", Settings.Language)
                Assert.Equal("NONE", Settings.OSShortName)
                Assert.False(File.Exists("GalleRix Setup.exe"))
                Assert.Equal("Error: Can't connect to internet.", Forms.Error_Form.Error_Label.Text)
                Assert.Null(Shown(Of SplashScreen1)())
            End Sub)
    End Sub
End Class
