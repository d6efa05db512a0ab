Imports System.Net
Imports System.IO

Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form first loads. It fixes the window size, makes sure a server address
    ''' exists and points the browser at it. It then relabels the controls for the saved language,
    ''' starts the background version check and fills the catalogue through design. Every remote
    ''' address in this form is My.Settings.Server with a relative path appended, so that setting
    ''' must be filled before anything below runs.
    ''' </summary>
    Private Sub Home_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window is given a fixed starting size on every load, whatever size the designer
        ' stored.
        Me.Size = New Size(840, 467)

        'Default configuration :
        If My.Settings.Server = "" Then
            ' An empty Server setting is replaced by the built-in default and saved at once, so
            ' later runs start from the same address. A non-empty value is kept as it is, whatever
            ' it holds.
            My.Settings.Server = "http://apps.example/"
            My.Settings.Save()
        End If
        ' Server and the path are joined by plain string concatenation, so the setting is expected
        ' to end with a slash, as the default does. The Uri constructor throws for a malformed
        ' result, and this line sits outside the Try further down.
        Dim URL As New Uri(My.Settings.Server + "download_center")
        WebBrowser1.Navigate(URL)
        'End default configuration 

        'Langage :
        HF_TabControl.SelectedIndex = 0
        ' Only "FR" and "RU" are handled in these blocks. Any other value, "EN" included, keeps
        ' the captions the designer gave the controls. The two If blocks are independent, so one
        ' value changes at most one set of captions.
        If My.Settings.Language = "FR" Then
            HomeButton_HF.Text = "Accueil"
            AppsButton_HF.Text = "Applications"
            UpdateButton_HF.Text = "Mises à jour"
            SettingsButton_HF.Text = "Paramètres"
            Repository_Button.Text = "Dépôt"
            Downloads_Button.Text = "Téléchargement"
            ' Every download button in the four home groups, the 21 application buttons and the 14
            ' update buttons gets the same caption. A button added to the form needs its own line
            ' here and in the Russian block.
            Download_O_1.Text = "Télécharger"
            Download_O_2.Text = "Télécharger"
            Download_O_3.Text = "Télécharger"
            Download_O_4.Text = "Télécharger"
            Download_E_1.Text = "Télécharger"
            Download_E_2.Text = "Télécharger"
            Download_E_3.Text = "Télécharger"
            Download_E_4.Text = "Télécharger"
            Download_E_5.Text = "Télécharger"
            Download_E_6.Text = "Télécharger"
            Download_R_1.Text = "Télécharger"
            Download_R_2.Text = "Télécharger"
            Download_R_3.Text = "Télécharger"
            Download_R_4.Text = "Télécharger"
            Download_R_5.Text = "Télécharger"
            Download_R_6.Text = "Télécharger"
            App_Download1.Text = "Télécharger"
            App_Download2.Text = "Télécharger"
            App_Download3.Text = "Télécharger"
            App_Download4.Text = "Télécharger"
            App_Download5.Text = "Télécharger"
            App_Download6.Text = "Télécharger"
            App_Download7.Text = "Télécharger"
            App_Download8.Text = "Télécharger"
            App_Download9.Text = "Télécharger"
            App_Download10.Text = "Télécharger"
            App_Download11.Text = "Télécharger"
            App_Download12.Text = "Télécharger"
            App_Download13.Text = "Télécharger"
            App_Download14.Text = "Télécharger"
            App_Download15.Text = "Télécharger"
            App_Download16.Text = "Télécharger"
            App_Download17.Text = "Télécharger"
            App_Download18.Text = "Télécharger"
            App_Download19.Text = "Télécharger"
            App_Download20.Text = "Télécharger"
            App_Download21.Text = "Télécharger"
            Update_Download1.Text = "Télécharger"
            Update_Download2.Text = "Télécharger"
            Update_Download3.Text = "Télécharger"
            Update_Download4.Text = "Télécharger"
            Update_Download5.Text = "Télécharger"
            Update_Download6.Text = "Télécharger"
            Update_Download7.Text = "Télécharger"
            Update_Download8.Text = "Télécharger"
            Update_Download9.Text = "Télécharger"
            Update_Download10.Text = "Télécharger"
            Update_Download11.Text = "Télécharger"
            Update_Download12.Text = "Télécharger"
            Update_Download13.Text = "Télécharger"
            Update_Download14.Text = "Télécharger"
        End If
        If My.Settings.Language = "RU" Then
            HomeButton_HF.Text = "Дом"
            AppsButton_HF.Text = "Программы"
            UpdateButton_HF.Text = "Обновления"
            SettingsButton_HF.Text = "Настроиски"
            Repository_Button.Text = "Депозит"
            Downloads_Button.Text = "Загрузки"
            Download_O_1.Text = "Скачать"
            Download_O_2.Text = "Скачать"
            Download_O_3.Text = "Скачать"
            Download_O_4.Text = "Скачать"
            Download_E_1.Text = "Скачать"
            Download_E_2.Text = "Скачать"
            Download_E_3.Text = "Скачать"
            Download_E_4.Text = "Скачать"
            Download_E_5.Text = "Скачать"
            Download_E_6.Text = "Скачать"
            Download_R_1.Text = "Скачать"
            Download_R_2.Text = "Скачать"
            Download_R_3.Text = "Скачать"
            Download_R_4.Text = "Скачать"
            Download_R_5.Text = "Скачать"
            Download_R_6.Text = "Скачать"
            App_Download1.Text = "Скачать"
            App_Download2.Text = "Скачать"
            App_Download3.Text = "Скачать"
            App_Download4.Text = "Скачать"
            App_Download5.Text = "Скачать"
            App_Download6.Text = "Скачать"
            App_Download7.Text = "Скачать"
            App_Download8.Text = "Скачать"
            App_Download9.Text = "Скачать"
            App_Download10.Text = "Скачать"
            App_Download11.Text = "Скачать"
            App_Download12.Text = "Скачать"
            App_Download13.Text = "Скачать"
            App_Download14.Text = "Скачать"
            App_Download15.Text = "Скачать"
            App_Download16.Text = "Скачать"
            App_Download17.Text = "Скачать"
            App_Download18.Text = "Скачать"
            App_Download19.Text = "Скачать"
            App_Download20.Text = "Скачать"
            App_Download21.Text = "Скачать"
            Update_Download1.Text = "Скачать"
            Update_Download2.Text = "Скачать"
            Update_Download3.Text = "Скачать"
            Update_Download4.Text = "Скачать"
            Update_Download5.Text = "Скачать"
            Update_Download6.Text = "Скачать"
            Update_Download7.Text = "Скачать"
            Update_Download8.Text = "Скачать"
            Update_Download9.Text = "Скачать"
            Update_Download10.Text = "Скачать"
            Update_Download11.Text = "Скачать"
            Update_Download12.Text = "Скачать"
            Update_Download13.Text = "Скачать"
            Update_Download14.Text = "Скачать"
        End If
        ' End langage


        'GalleRix updates checking :
        Try
            ' The version file is fetched without blocking, and UpdateTimer polls for the end of
            ' the transfer. The local name has no folder, so the file lands in the process's
            ' current directory, which is also where UpdateTimer_Tick opens it.
            Dim downloadUrl As New Uri(My.Settings.Server + "mstore/update/version.txt")
            UpdateApp.DownloadFileAsync(downloadUrl, "version.txt")
        Catch ex As Exception
            ' The Catch only sees errors raised while starting the download, such as a bad
            ' address. Failures during the transfer arrive in UpdateApp_DownloadFileCompleted
            ' instead. Stopping the timer here keeps UpdateTimer_Tick from reading a version file
            ' this run never fetched.
            UpdateTimer.Stop()
            Error_Form.Show()
            ' The message is set only for the three known language codes. For any other value the
            ' error form opens with whatever text it already holds.
            If My.Settings.Language = "EN" Then
                Error_Form.RichTextBox1.Text = "Unable to check update"
            End If
            If My.Settings.Language = "FR" Then
                Error_Form.RichTextBox1.Text = "Impossible de verifier les mises à jour"
            End If
            If My.Settings.Language = "RU" Then
                Error_Form.RichTextBox1.Text = "Невозможно проверить обновление"
            End If
        End Try

        'End checking




        'Load app info and design apps 
        design()




    End Sub


    ''' <summary>
    ''' Fills the update labels from NameList entries 42 to 55, using the list's selection as a
    ''' cursor, and leaves entry 55 selected. SelectedIndex throws ArgumentOutOfRangeException when
    ''' the list is shorter, so alist.mstore must hold at least 56 lines before the Updates tab is
    ''' opened.
    ''' </summary>
    Sub design_updates()
        NameList.SelectedIndex = 42
        UpdateLabel1.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 43
        UpdateLabel2.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 44
        UpdateLabel3.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 45
        UpdateLabel4.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 46
        UpdateLabel5.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 47
        UpdateLabel6.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 48
        UpdateLabel7.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 49
        UpdateLabel8.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 50
        UpdateLabel9.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 51
        UpdateLabel10.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 52
        UpdateLabel11.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 53
        UpdateLabel12.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 54
        UpdateLabel13.Text = NameList.SelectedItem.ToString
        NameList.SelectedIndex = 55
        UpdateLabel14.Text = NameList.SelectedItem.ToString
    End Sub
    ''' <summary>
    ''' Pairs each application slot N with the icon appsN.png on the server and a name from
    ''' NameList. Slots 1 to 17 read entries 20 to 36 and slots 18 to 21 read entries 38 to 41.
    ''' App_Download_Click relies on exactly this offset, so the two must change together.
    ''' </summary>
    Sub design_apps()
        App_Box1.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps1.png"
        NameList.SelectedIndex = 20
        App_Label1.Text = NameList.SelectedItem.ToString
        App_Box2.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps2.png"
        NameList.SelectedIndex = 21
        App_Label2.Text = NameList.SelectedItem.ToString
        App_Box3.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps3.png"
        NameList.SelectedIndex = 22
        App_Label3.Text = NameList.SelectedItem.ToString
        App_Box4.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps4.png"
        NameList.SelectedIndex = 23
        App_Label4.Text = NameList.SelectedItem.ToString
        App_Box5.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps5.png"
        NameList.SelectedIndex = 24
        App_Label5.Text = NameList.SelectedItem.ToString
        App_Box6.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps6.png"
        NameList.SelectedIndex = 25
        App_Label6.Text = NameList.SelectedItem.ToString
        App_Box7.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps7.png"
        NameList.SelectedIndex = 26
        App_Label7.Text = NameList.SelectedItem.ToString
        App_Box8.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps8.png"
        NameList.SelectedIndex = 27
        App_Label8.Text = NameList.SelectedItem.ToString
        App_Box9.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps9.png"
        NameList.SelectedIndex = 28
        App_Label9.Text = NameList.SelectedItem.ToString
        App_Box10.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps10.png"
        NameList.SelectedIndex = 29
        App_Label10.Text = NameList.SelectedItem.ToString
        App_Box11.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps11.png"
        NameList.SelectedIndex = 30
        App_Label11.Text = NameList.SelectedItem.ToString
        App_Box12.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps12.png"
        NameList.SelectedIndex = 31
        App_Label12.Text = NameList.SelectedItem.ToString
        App_Box13.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps13.png"
        NameList.SelectedIndex = 32
        App_Label13.Text = NameList.SelectedItem.ToString
        App_Box14.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps14.png"
        NameList.SelectedIndex = 33
        App_Label14.Text = NameList.SelectedItem.ToString
        App_Box15.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps15.png"
        NameList.SelectedIndex = 34
        App_Label15.Text = NameList.SelectedItem.ToString
        App_Box16.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps16.png"
        NameList.SelectedIndex = 35
        App_Label16.Text = NameList.SelectedItem.ToString
        App_Box17.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps17.png"
        NameList.SelectedIndex = 36
        App_Label17.Text = NameList.SelectedItem.ToString
        App_Box18.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps18.png"
        ' Entry 37 is skipped: slot 18 takes entry 38, so every later slot is shifted by one more
        ' than the first seventeen.
        NameList.SelectedIndex = 38
        App_Label18.Text = NameList.SelectedItem.ToString
        App_Box19.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps19.png"
        NameList.SelectedIndex = 39
        App_Label19.Text = NameList.SelectedItem.ToString
        App_Box20.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps20.png"
        NameList.SelectedIndex = 40
        App_Label20.Text = NameList.SelectedItem.ToString
        App_Box21.ImageLocation = My.Settings.Server + "mstore/apps/icon/apps21.png"
        NameList.SelectedIndex = 41
        App_Label21.Text = NameList.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Loads three catalogue files into NameList, ExtensionList and URLList, one item per line. The
    ''' same line number in each file describes the same item. Items are addressed by fixed indices:
    ''' 1 to 6 for the R group, 8 to 13 for E, 15 to 18 for O, 20 to 36 and 38 to 41 for
    ''' applications, and 42 to 55 for updates.
    ''' </summary>
    Sub design()
        'GalleRix apps load
        Dim applines() As String
        ' The files are opened relative to the current directory. ReadAllLines throws if a file is
        ' missing, and neither this method nor Home_Form_Load catches it. AddRange appends, so a
        ' second call of design would add every line again after the first copy, while the fixed
        ' indices would still read the first copy.
        applines = File.ReadAllLines("alist.mstore")
        NameList.Items.AddRange(applines)
        'GalleRix extension load 
        Dim elines() As String
        elines = File.ReadAllLines("elist.mstore")
        ExtensionList.Items.AddRange(elines)
        'GalleRix URL load
        Dim ulines() As String
        ulines = File.ReadAllLines("ulist.mstore")
        Me.URLList.Items.AddRange(ulines)
        OpenSlider1.ImageLocation = My.Settings.Server + "mstore/sliders/openslider1.png"
        OpenBox1.ImageLocation = My.Settings.Server + "mstore/sliders/openbox1.png"
        OpenBox2.ImageLocation = My.Settings.Server + "mstore/sliders/openbox2.png"
        OpenBox3.ImageLocation = My.Settings.Server + "mstore/sliders/openbox3.png"
        ' Each home box pairs an image named after its group and slot with the NameList entry its
        ' download button uses. For example, Box_Title_R_3 shows r3.png and entry 3, and
        ' Download_R_3 later downloads entry 3.
        Box_Title_R_1.ImageLocation = My.Settings.Server + "mstore/box_hp/r1.png"
        NameList.SelectedIndex = 1
        Title_R_1.Text = NameList.SelectedItem.ToString
        Box_Title_R_2.ImageLocation = My.Settings.Server + "mstore/box_hp/r2.png"
        NameList.SelectedIndex = 2
        Title_R_2.Text = NameList.SelectedItem.ToString
        Box_Title_R_3.ImageLocation = My.Settings.Server + "mstore/box_hp/r3.png"
        NameList.SelectedIndex = 3
        Title_R_3.Text = NameList.SelectedItem.ToString
        Box_Title_R_4.ImageLocation = My.Settings.Server + "mstore/box_hp/r4.png"
        NameList.SelectedIndex = 4
        Title_R_4.Text = NameList.SelectedItem.ToString
        Box_Title_R_5.ImageLocation = My.Settings.Server + "mstore/box_hp/r5.png"
        NameList.SelectedIndex = 5
        Title_R_5.Text = NameList.SelectedItem.ToString
        Box_Title_R_6.ImageLocation = My.Settings.Server + "mstore/box_hp/r6.png"
        NameList.SelectedIndex = 6
        Title_R_6.Text = NameList.SelectedItem.ToString
        ' The E group starts at entry 8, leaving entry 7 between the two groups unused.
        ' Download_E_1 to Download_E_6 read entries 8 to 13 in the same way.
        Box_Title_E_1.ImageLocation = My.Settings.Server + "mstore/box_hp/e1.png"
        NameList.SelectedIndex = 8
        Title_E_1.Text = NameList.SelectedItem.ToString
        Box_Title_E_2.ImageLocation = My.Settings.Server + "mstore/box_hp/e2.png"
        NameList.SelectedIndex = 9
        Title_E_2.Text = NameList.SelectedItem.ToString
        Box_Title_E_3.ImageLocation = My.Settings.Server + "mstore/box_hp/e3.png"
        NameList.SelectedIndex = 10
        Title_E_3.Text = NameList.SelectedItem.ToString
        Box_Title_E_4.ImageLocation = My.Settings.Server + "mstore/box_hp/e4.png"
        NameList.SelectedIndex = 11
        Title_E_4.Text = NameList.SelectedItem.ToString
        Box_Title_E_5.ImageLocation = My.Settings.Server + "mstore/box_hp/e5.png"
        NameList.SelectedIndex = 12
        Title_E_5.Text = NameList.SelectedItem.ToString
        Box_Title_E_6.ImageLocation = My.Settings.Server + "mstore/box_hp/e6.png"
        NameList.SelectedIndex = 13
        Title_E_6.Text = NameList.SelectedItem.ToString
    End Sub
    Private Sub SettingsButton_HF_Click(sender As Object, e As EventArgs) Handles SettingsButton_HF.Click
        ' ShowDialog is modal: this form waits here until the settings dialog is closed, and only
        ' then do the TopMost and TopLevel assignments below run.
        Settings_Dialog.ShowDialog()
        Settings_Dialog.TopMost = True
        Settings_Dialog.TopLevel = True
        Settings_Dialog.TopMost = False

    End Sub

    Private Sub HomeButton_HF_Click(sender As Object, e As EventArgs) Handles HomeButton_HF.Click
        HF_TabControl.SelectedIndex = 0
    End Sub

    Private Sub AppsButton_HF_Click(sender As Object, e As EventArgs) Handles AppsButton_HF.Click
        ' Names and icons are rebuilt on every click, before the tab switches, so the tab always
        ' reflects the current NameList entries and the current Server address.
        design_apps()
        HF_TabControl.SelectedIndex = 1
    End Sub

    Private Sub UpdateButton_HF_Click(sender As Object, e As EventArgs) Handles UpdateButton_HF.Click
        ' Same pattern as the Apps tab: labels are refilled from entries 42 to 55 before the
        ' Updates tab is shown.
        design_updates()
        HF_TabControl.SelectedIndex = 2

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub UpdateTimer_Tick(sender As Object, e As EventArgs) Handles UpdateTimer.Tick
        ' version.txt is read once its download has ended.
        If UpdateApp.IsBusy Then Exit Sub
        ' Any exception while opening or reading the file is swallowed and the timer keeps
        ' running, so a version.txt that cannot be read yet is simply tried again on the next
        ' tick.
        Try
            Dim version_R As New System.IO.StreamReader("version.txt")
            ' ReadLine returns Nothing past the end of the file, and VB string equality treats
            ' Nothing as an empty string, so an empty file counts as a different version.
            If version_R.ReadLine = My.Application.Info.Version.ToString Then
                My.Settings.NewVersion = version_R.ReadLine
                UpdateTimer.Stop()
            Else
                My.Settings.NewVersion = version_R.ReadLine
                ' With NeverUpdate set, nothing is shown and the timer is left running, so the
                ' file is read again on every later tick.
                If My.Settings.NeverUpdate = True Then

                Else
                    App_Update.Show()
                    UpdateTimer.Stop()
                End If

            End If
            version_R.Close()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' On success nothing happens here. The next UpdateTimer tick finds IsBusy false and reads the
    ''' file.
    ''' </summary>
    Private Sub UpdateApp_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles UpdateApp.DownloadFileCompleted
        ' A version.txt that failed to download is not read.
        If e.Error IsNot Nothing OrElse e.Cancelled Then
            UpdateTimer.Stop()
        End If
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs)
        Download_Panel.Visible = False
    End Sub

    ''' <summary>
    ''' IsDownloadInProgress is the only switch. While a file is downloading, the button shows or
    ''' hides the progress panel. Otherwise it says there is nothing in progress, in English, French
    ''' or Russian only; any other language value shows no message.
    ''' </summary>
    Private Sub Downloads_Button_Click(sender As Object, e As EventArgs) Handles Downloads_Button.Click
        If IsDownloadInProgress = True Then
            If Download_Panel.Visible = False Then
                Download_Panel.Visible = True
            Else
                Download_Panel.Visible = False

            End If

        Else
            If My.Settings.Language = "EN" Then
                MsgBox("No download in progress.", vbInformation)
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Pas de téléchargement en cours.", vbInformation)
            End If
            If My.Settings.Language = "RU" Then
                MsgBox("Нет загрузки в процессе.", vbInformation)
            End If

        End If
    End Sub

    Private Sub OS_Button_Click(sender As Object, e As EventArgs)
        HF_TabControl.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' Switches to tab 4 and reuses the WebBrowser1 control that Home_Form_Load pointed at
    ''' download_center, now at its repos folder.
    ''' </summary>
    Private Sub Repository_Button_Click(sender As Object, e As EventArgs) Handles Repository_Button.Click
        HF_TabControl.SelectedIndex = 4
        WebBrowser1.Navigate(My.Settings.Server + "/download_center/repos/")
    End Sub


    Private Sub Updates_Page_Click(sender As Object, e As EventArgs) Handles Updates_Page.Click

    End Sub

    ''' <summary>
    ''' Sets the two shared fields the save dialog's FileOk handler reads. DownloadName is the
    ''' remote file name (group prefix plus the item's extension), and FinalName is the shown name
    ''' (item name plus extension). With NameList entry 1 "Foo" and ExtensionList entry 1 ".zip",
    ''' they become "r1.zip" and "Foo.zip". Both must be set before download_file_home is called.
    ''' </summary>
    Private Sub Download_R_1_Click(sender As Object, e As EventArgs) Handles Download_R_1.Click
        ' Both lists are selected at the same index. The selection left on NameList is what the
        ' FileOk handler later puts into the notification text.
        ExtensionList.SelectedIndex = 1
        DownloadName = "r1" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 1
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_R_2_Click(sender As Object, e As EventArgs) Handles Download_R_2.Click
        ExtensionList.SelectedIndex = 2
        DownloadName = "r2" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 2
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_R_3_Click(sender As Object, e As EventArgs) Handles Download_R_3.Click
        ExtensionList.SelectedIndex = 3
        DownloadName = "r3" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 3
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_R_4_Click(sender As Object, e As EventArgs) Handles Download_R_4.Click
        ExtensionList.SelectedIndex = 4
        DownloadName = "r4" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 4
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_R_5_Click(sender As Object, e As EventArgs) Handles Download_R_5.Click
        ExtensionList.SelectedIndex = 5
        DownloadName = "r5" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 5
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_R_6_Click(sender As Object, e As EventArgs) Handles Download_R_6.Click
        ExtensionList.SelectedIndex = 6
        DownloadName = "r6" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 6
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    ''' <summary>
    ''' The E buttons follow the R pattern with the prefix "e" and entries 8 to 13, matching the
    ''' titles design gives them.
    ''' </summary>
    Private Sub Download_E_1_Click(sender As Object, e As EventArgs) Handles Download_E_1.Click
        ExtensionList.SelectedIndex = 8
        DownloadName = "e1" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 8
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_E_2_Click(sender As Object, e As EventArgs) Handles Download_E_2.Click
        ExtensionList.SelectedIndex = 9
        DownloadName = "e2" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 9
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_E_3_Click(sender As Object, e As EventArgs) Handles Download_E_3.Click
        ExtensionList.SelectedIndex = 10
        DownloadName = "e3" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 10
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_E_4_Click(sender As Object, e As EventArgs) Handles Download_E_4.Click
        ExtensionList.SelectedIndex = 11
        DownloadName = "e4" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 11
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_E_5_Click(sender As Object, e As EventArgs) Handles Download_E_5.Click
        ExtensionList.SelectedIndex = 12
        DownloadName = "e5" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 12
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_E_6_Click(sender As Object, e As EventArgs) Handles Download_E_6.Click
        ExtensionList.SelectedIndex = 13
        DownloadName = "e6" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 13
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub


    ''' <summary>
    ''' Handles both save dialogs, so sender is whichever dialog was confirmed and sender.FileName
    ''' is the path the user chose. If a download is already running, IsDownloadInProgress makes the
    ''' confirmation do nothing: the form tracks a single transfer through Downloader.
    ''' </summary>
    Private Sub SaveMyDownload_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveMyHomeDownload.FileOk, SaveMyDownload.FileOk
        If IsDownloadInProgress = False Then
            ' Start counting time
            sw = Stopwatch.StartNew()
            ' Start Download !
            Dim downloadUrl As New Uri(My.Settings.Server + "/mstore/apps/" + DownloadName)
            ' The remote address is Server, then "/mstore/apps/", then DownloadName such as
            ' "r1.zip". The stopwatch was started just before, so the speed shown in
            ' DownloadProgressChanged counts from the start of this transfer.
            Downloader.DownloadFileAsync(downloadUrl, sender.FileName)
            DownloadingName.Text = FinalName
            ' Raised right after the transfer starts. Downloads_Button and this handler then treat
            ' a download as running until Downloader_DownloadFileCompleted clears the flag.
            IsDownloadInProgress = True
            Download_Panel.Visible = True
            ' The notification is prepared now, from the NameList entry the button selected, and
            ' only shown by Downloader_DownloadFileCompleted after the transfer succeeds. Only EN,
            ' FR and RU give it a title and text.
            MIcon.BalloonTipIcon = ToolTipIcon.Info
            If My.Settings.Language = "EN" Then
                MIcon.BalloonTipTitle = "Download success !"
                MIcon.BalloonTipText = "Now you can launch " + NameList.SelectedItem.ToString + " !"
            End If
            If My.Settings.Language = "FR" Then
                MIcon.BalloonTipTitle = "Téléchargement terminé !"
                MIcon.BalloonTipText = "Vous pouvez dès maintenant lancer " + NameList.SelectedItem.ToString + " !"
            End If
            If My.Settings.Language = "RU" Then
                MIcon.BalloonTipTitle = "Скачать успех !"
                MIcon.BalloonTipText = "Теперь вы можете запустить" + NameList.SelectedItem.ToString + " !"
            End If
        End If

    End Sub


    Private Sub Downloader_DownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs) Handles Downloader.DownloadProgressChanged
        ' ProgressPercentage runs from 0 to 100 and drives both the bar and the percentage label.
        ProgressBar1.Value = e.ProgressPercentage
        DownloadPercent.Text = e.ProgressPercentage & " %"
        ' Bytes per millisecond equals kilobytes per second, and a further division by 1000 gives
        ' megabytes per second. For example, 5,000,000 bytes after 2,000 ms gives 2,500, then 2.5
        ' MB/s. Math.Max keeps the divisor at least 1 for an event raised in the first
        ' millisecond.
        Dim speed As Decimal = e.BytesReceived / Math.Max(sw.ElapsedMilliseconds, 1) / 1000
        SpeedMeter.Text = Math.Round(speed, 2).ToString + " MB/s"
        'GalleRix download speed
    End Sub

    ''' <summary>
    ''' Runs at the end of every transfer, whether it succeeded, failed or was cancelled. It first
    ''' resets the shared state (progress bar, IsDownloadInProgress and panel) so a new download can
    ''' start.
    ''' </summary>
    Private Sub Downloader_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles Downloader.DownloadFileCompleted

        'GalleRix download success notifications 
        ProgressBar1.Value = 0
        IsDownloadInProgress = False
        Download_Panel.Visible = False

        ' A cancel leaves a partial file at the chosen path, and IsDownloadApps picks which
        ' dialog's path to delete. File.Delete does nothing when the file does not exist. The flag
        ' is cleared so the next transfer is not treated as cancelled.
        If IsDownloadCanceled = True Then
            If IsDownloadApps = True Then
                File.Delete(SaveMyDownload.FileName)
                IsDownloadCanceled = False
            Else
                File.Delete(SaveMyHomeDownload.FileName)
                IsDownloadCanceled = False
            End If
        End If

        ' Success is told only for a download that neither failed nor was cancelled.
        If e.Error Is Nothing AndAlso Not e.Cancelled Then
            ' Shows the balloon prepared in the FileOk handler, with a 5,000 ms timeout.
            MIcon.ShowBalloonTip(5000)
        ElseIf Not e.Cancelled Then
            ' A failure that was not a cancel shows the full exception text, stack trace included,
            ' in the error form. A cancel shows nothing.
            Error_Form.Show()
            Error_Form.RichTextBox1.Text = e.Error.ToString
        End If
        sw.Stop()
        sw.Reset()
        ' The speed label goes back to its placeholder until the next transfer reports progress.
        SpeedMeter.Text = ".. MB/s"
        'GalleRix ended download 
    End Sub


    ''' <summary>
    ''' Setting TopMost to True and back to False brings the form in front of other windows without
    ''' leaving it always on top.
    ''' </summary>
    Private Sub MIcon_Click(sender As Object, e As EventArgs) Handles MIcon.Click
        ' If download is in progress and user again click on notification, the window will be active 
        TopMost = True
        TopMost = False
    End Sub

    ''' <summary>
    ''' The O group uses entries 15 to 18 with the prefix "o". design gives these entries no title
    ''' label.
    ''' </summary>
    Private Sub Download_O_1_Click(sender As Object, e As EventArgs) Handles Download_O_1.Click
        ExtensionList.SelectedIndex = 15
        DownloadName = "o1" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 15
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_O_2_Click(sender As Object, e As EventArgs) Handles Download_O_2.Click
        ExtensionList.SelectedIndex = 16
        DownloadName = "o2" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 16
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_O_3_Click(sender As Object, e As EventArgs) Handles Download_O_3.Click
        ExtensionList.SelectedIndex = 17
        DownloadName = "o3" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 17
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub Download_O_4_Click(sender As Object, e As EventArgs) Handles Download_O_4.Click
        ExtensionList.SelectedIndex = 18
        DownloadName = "o4" + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = 18
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file_home()

    End Sub

    Private Sub App_Download_Click(sender As Object, e As EventArgs) Handles App_Download1.Click, App_Download2.Click, App_Download3.Click, App_Download4.Click, App_Download5.Click, App_Download6.Click, App_Download7.Click, App_Download8.Click, App_Download9.Click, App_Download10.Click, App_Download11.Click, App_Download12.Click, App_Download13.Click, App_Download14.Click, App_Download15.Click, App_Download16.Click, App_Download17.Click, App_Download18.Click, App_Download19.Click, App_Download20.Click, App_Download21.Click
        ' sender.Name is read late-bound, and the text after "App_Download" is converted
        ' implicitly to Integer. App_Download5 gives 5, so entry 24 and the name "apps5";
        ' App_Download18 gives 18, so entry 38 and "apps18".
        Dim number As Integer = sender.Name.Substring("App_Download".Length)
        ' design_apps gives App_Label1..17 the entries 20..36 and App_Label18..21 the entries 38..41.
        If number <= 17 Then
            select_download(number + 19, "apps" & number)
        Else
            select_download(number + 20, "apps" & number)
        End If
    End Sub

    Private Sub Update_Download_Click(sender As Object, e As EventArgs) Handles Update_Download1.Click, Update_Download2.Click, Update_Download3.Click, Update_Download4.Click, Update_Download5.Click, Update_Download6.Click, Update_Download7.Click, Update_Download8.Click, Update_Download9.Click, Update_Download10.Click, Update_Download11.Click, Update_Download12.Click, Update_Download13.Click, Update_Download14.Click
        ' The slot number comes from the control's name, so each button's name must end in its
        ' slot number. Update_Download3 gives 3, so entry 44 and the name "update3".
        Dim number As Integer = sender.Name.Substring("Update_Download".Length)
        ' design_updates gives UpdateLabel1..14 the entries 42..55.
        select_download(number + 41, "update" & number)
    End Sub

    ''' <summary>
    ''' Shared path for the application and update buttons. It fills DownloadName and FinalName the
    ''' same way the home buttons do, applying one index to both lists, then calls download_file
    ''' rather than download_file_home.
    ''' </summary>
    Sub select_download(index As Integer, name As String)
        ExtensionList.SelectedIndex = index
        DownloadName = name + ExtensionList.SelectedItem.ToString
        NameList.SelectedIndex = index
        FinalName = NameList.SelectedItem.ToString + ExtensionList.SelectedItem.ToString

        download_file()
    End Sub

    Private Sub Cancel_Download_Click(sender As Object, e As EventArgs) Handles Cancel_Download.Click
        ' The flag is raised before CancelAsync, so when Downloader_DownloadFileCompleted runs for
        ' the cancelled transfer it finds the flag set and deletes the partial file.
        IsDownloadCanceled = True
        Downloader.CancelAsync()
    End Sub

End Class
