Public Class HomeTests
    <Fact>
    Sub Home_window_shows_the_catalogue_names_in_the_chosen_language()
        Run(Sub()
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
End Class
