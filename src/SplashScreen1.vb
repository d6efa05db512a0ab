''' <summary>
''' Shows a localized startup screen that first repairs stored settings, then works out the
''' operating system and reads the DNS result for a check host. Load moves old server addresses to
''' the current one and fills in an empty server or language. It then translates the labels and
''' copies the OS full name into the Windows field. After that, CheckVersion turns that field into
''' short names. OpenTimer only changes the status text. CloseTimer runs the DNS lookup. If the
''' lookup succeeds, it opens Updating_Repo. If it fails, it shows Error_Form and closes this form,
''' Home_Form and Updating_Repo. CheckVersion needs Load to have set Windows first.
''' </summary>
Public NotInheritable Class SplashScreen1
    ''' <summary>
    ''' Holds the OS full name. It is Nothing until Load sets it, so calling CheckVersion earlier
    ''' throws on Contains.
    ''' </summary>
    Private Windows As String
    ''' <summary>
    ''' The first substring that matches wins, so the order of the branches decides the result. For
    ''' example, "Microsoft Windows 10 Pro" fails the checks for Vista through "8" and stops at
    ''' "10", which gives URL_Windows "Unsupported" and OSShortName "10". Contains is an ordinal,
    ''' case-sensitive test.
    ''' </summary>
    Public Sub CheckVersion()
        If Windows.Contains("Vista") Then
            My.Settings.URL_Windows = "Vista"
            My.Settings.OSShortName = "Vista"
        ElseIf Windows.Contains("XP") Then
            My.Settings.URL_Windows = "XP"
            My.Settings.OSShortName = "XP"
        ElseIf Windows.Contains("2000") Then
            My.Settings.URL_Windows = "2000"
            My.Settings.OSShortName = "2000"
        ElseIf Windows.Contains("Millennium") Then
            My.Settings.URL_Windows = "ME"
            My.Settings.OSShortName = "ME"
        ElseIf Windows.Contains("98") Then
            My.Settings.URL_Windows = "98"
            My.Settings.OSShortName = "98"
        ElseIf Windows.Contains("95") Then
            My.Settings.URL_Windows = "95"
            My.Settings.OSShortName = "95"
        ElseIf Windows.Contains("7") Then
            My.Settings.URL_Windows = "Unsupported"
            My.Settings.OSShortName = "7"
        ElseIf Windows.Contains("8.1") Then
            My.Settings.URL_Windows = "Unsupported"
            My.Settings.OSShortName = "8.1"
        ElseIf Windows.Contains("8") Then
            My.Settings.URL_Windows = "8"
            My.Settings.OSShortName = "8"
        ElseIf Windows.Contains("10") Then
            My.Settings.URL_Windows = "Unsupported"
            My.Settings.OSShortName = "10"
        Else
            My.Settings.URL_Windows = "NONE"
            My.Settings.OSShortName = "NONE"
        End If
    End Sub
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three server checks are independent, and each one saves right away. An https legacy
        ' address stays https, an http one stays http, and an empty server becomes the http main
        ' host.
        If My.Settings.Server = "https://legacy-host.example/" Then
            My.Settings.Server = "https://main-host.example/"
            My.Settings.Save()
        End If
        If My.Settings.Server = "http://legacy-host.example/" Then
            My.Settings.Server = "http://main-host.example/"
            My.Settings.Save()
        End If
        If My.Settings.Server = "" Then
            My.Settings.Server = "http://main-host.example/"
            My.Settings.Save()
        End If
        ' Defaults to EN so later language checks always have a value. Only FR and RU replace the
        ' designer text, so EN keeps it as it is.
        If My.Settings.Language = "" Then
            My.Settings.Language = "EN"
            My.Settings.Save()
        End If
        If My.Settings.Language = "FR" Then
            Label1.Text = "Détection du système..."
            CopyLabel1.Text = "                                    Ce programme est protégé par les lois françaises sur la propriété intellectuel"
            CopyLabel2.Text = "          Vous pouvez avoir plus d'informations à propos des"
            CopyLabel3.Text = "termes et conditions d'uttilisation sur notre site."
        End If
        If My.Settings.Language = "RU" Then
            Label1.Text = "Обнаружение системы..."
            CopyLabel1.Text = " Эта программа защищена французскими законами об интеллектуальной собственности."
            CopyLabel2.Text = "   Вы можете получить больше информации об условиях"
            CopyLabel3.Text = "                               использования на нашем сайте."
        End If
        ' Keeps the splash above other windows while startup runs.
        TopMost = True
        ' Detecting Windows version
        Windows = My.Computer.Info.OSFullName
        ' Load application infos.
        Version.Text = Version.Text & My.Application.Info.Version.ToString
        ' The version string is appended to the designer's Version label text, not assigned in its
        ' place.
        Copyright.Text = My.Application.Info.Copyright

        ' Must run after Windows has been assigned above.
        CheckVersion()
        ' The relative path resolves against the current working directory, not the executable's
        ' folder.
        If IO.File.Exists("GalleRix Setup.exe") Then
            IO.File.Delete("GalleRix Setup.exe")
        End If
    End Sub

    Private Sub ApplicationTitle_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)
    End Sub

    Private Sub OpenTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenTimer.Tick
        ' English is set first as a fallback, so a language other than EN, FR or RU still shows a
        ' status message.
        Label1.Text = "Checking network access..."
        If My.Settings.Language = "EN" Then
            Label1.Text = "Checking network access..."
        End If
        If My.Settings.Language = "FR" Then
            Label1.Text = "Vérification de l'accèes à Internet..."
        End If
        If My.Settings.Language = "RU" Then
            Label1.Text = "Проверка доступа к сети..."
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' GetHostEntry throws when the name can't be resolved, and any exception sends control to the
    ''' error path. On success the next form opens and this one closes.
    ''' </summary>
    Private Sub CloseTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTimer.Tick
        Try
            System.Net.Dns.GetHostEntry("networkcheck.kde.org")
            Updating_Repo.Show()
            Close()
        Catch ex As Exception
            ' The timer is stopped first so that no further tick repeats the lookup while the
            ' error form is open.
            CloseTimer.Stop()
            Error_Form.Text = "Error: Can't connect to internet."
            Error_Form.Error_Label.Text = "Error: Can't connect to internet."
            Error_Form.RichTextBox1.Text = "We can't connect to ''networkcheck.kde.org''. Make sure that you're connected to Internet and if your DNS settings are correct."
            ' The English text is always shown first. A matching language block below then
            ' overwrites it, so unknown languages keep the English message.
            Error_Form.Show()
            If My.Settings.Language = "EN" Then
                Error_Form.Text = "Error: Can't connect to internet."
                Error_Form.Error_Label.Text = "Error: Can't connect to internet."
                Error_Form.RichTextBox1.Text = "We can't connect to ''networkcheck.kde.org''. Make sure that you're connected to Internet and if your DNS settings are correct."
                Error_Form.Show()
            End If
            If My.Settings.Language = "FR" Then
                Error_Form.Text = "Erreur: Impossible de se connecter à internet."
                Error_Form.Error_Label.Text = "Erreur: Impossible de se connecter à internet."
                Error_Form.RichTextBox1.Text = "Il nous est impossible de nous connecter à ''networkcheck.kde.org''. Verifiez si vous êtes bien connecté(e) à Internet et si vos paramètre DNS sont correct."
                Error_Form.Show()
            End If
            If My.Settings.Language = "RU" Then
                Error_Form.Text = "Ошибка: не удается подключиться к интернету."
                Error_Form.Error_Label.Text = "Ошибка: не удается подключиться к интернету."
                Error_Form.RichTextBox1.Text = "Мы не можем подключиться к «networkcheck.kde.org». Убедитесь, что вы подключены к Интернету и правильны ли ваши настройки DNS."
                Error_Form.Show()
            End If
            ' Closes this form and the other two forms, leaving Error_Form as the open window.
            Close()
            Home_Form.Close()
            Updating_Repo.Close()
        End Try
    End Sub
    Private Sub DownloadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
