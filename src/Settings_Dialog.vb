' Settings form: on load it fills its controls from My.Settings, translates the labels into French
' or Russian, picks a header font and starts an asynchronous download of a license text for the
' current language. When that download finishes without error, the LicenseReader timer reads the
' file into RichTextBox1 and deletes it. The Slider timer grows or shrinks the form between
' heights 244 and 464 to show or hide the options tab, and OptionsShown records which end it
' reached. OK writes the update, language and server choices back to My.Settings, then closes and
' shows Home_Form again.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO

Public Class Settings_Dialog
    ''' <summary>
    ''' Holds "t" while the options panel is expanded and "" while it is collapsed; it starts as
    ''' Nothing, which VB string comparison treats as equal to "", so the first Slider run expands.
    ''' </summary>
    Private OptionsShown As String

    Sub Check_Version()

    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Invisible.Visible = False
        Invisible.Show()
        Invisible.Visible = False
        ' This check runs before anything is assigned, so on a match no setting changes at all.
        If My.Settings.OSName = "Windows" Then
            MsgBox("Sorry, we've seen that you're using Windows 9x, we can't save settings.")
            Close()
            Exit Sub
        End If
        App_Update.Close()
        ' The checkbox is the inverse of NeverUpdate: checked means update reminders stay on.
        If remindme_box.Checked = True Then
            My.Settings.NeverUpdate = False
        Else
            My.Settings.NeverUpdate = True
            App_Update.Close()

        End If


        ' Language changes only if one of the three buttons is checked; otherwise the stored value
        ' is kept.
        If Language_FR.Checked = True Then
            My.Settings.Language = "FR"
        End If
        If Language_EN.Checked = True Then
            My.Settings.Language = "EN"
        End If
        If Language_RU.Checked = True Then
            My.Settings.Language = "RU"
        End If

        ' The scheme is found with Contains, so it may appear anywhere in the text. Save runs only
        ' in these accepted branches, and it also persists NeverUpdate and Language set above. If
        ' the text is not a valid URI, New Uri throws after the value has already been saved.
        If SelectServer_Settings.Text.Contains("http://") Then
            My.Settings.Server = SelectServer_Settings.Text
            My.Settings.Save()
            Dim serverUri As Uri = New Uri(My.Settings.Server)
        ElseIf SelectServer_Settings.Text.Contains("https://") Then
            My.Settings.Server = SelectServer_Settings.Text
            My.Settings.Save()
            Dim serverUri As Uri = New Uri(My.Settings.Server)
        ElseIf SelectServer_Settings.Text.Contains("ftp://") Then
            My.Settings.Server = SelectServer_Settings.Text
            My.Settings.Save()
            Dim serverUri As Uri = New Uri(My.Settings.Server)
        ElseIf SelectServer_Settings.Text.Contains("ftps://") Then
            My.Settings.Server = SelectServer_Settings.Text
            My.Settings.Save()
            Dim serverUri As Uri = New Uri(My.Settings.Server)
        Else

            ' The message language follows the Language value just assigned, so a new choice
            ' applies here already.
            If My.Settings.Language = "EN" Then
                Error_Form.RichTextBox1.Text = "This server cannot be saved. The URL must be an HTTP(S) server or an FTP(S) server."
            End If
            If My.Settings.Language = "FR" Then
                Error_Form.RichTextBox1.Text = "Le serveur ne peux pas être enregistré. L'URL doit mener à un serveur HTTP(S) ou FTP(S) valide."
            End If
            If My.Settings.Language = "RU" Then
                Error_Form.RichTextBox1.Text = "Этот сервер не может быть сохранен. URL должен быть сервером HTTP (S) или сервером FTP (S)."
            End If
            Error_Form.Show()


        End If
        ' This is reached on every path past the OS check, including a rejected server.
        Home_Form.Close()
        Home_Form.Show()
        Close()


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel writes nothing to My.Settings; a ShowDialog caller sees Cancel.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Settings_Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If the field still holds "t" when the form loads, the panel state is reset to collapsed,
        ' matching the height forced to 244 below, so the next Slider run expands again.
        If OptionsShown = "t" Then
            OptionsShown = ""
            SelectServer_Settings.Visible = True
            TabControl1.Visible = False
            If Option_Settings.Text = "Options <<" Then
                Option_Settings.Text = "Options >>"
            End If
            If Option_Settings.Text = "Параметры <<" Then
                Option_Settings.Text = "Параметры >>"
            End If
        End If
        Me.Width = 411
        Me.Height = 244

        Version.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor


        ' Setting Checked here can raise remindme_box_CheckedChanged, but only if the value
        ' actually changes, which is why the shield is also set at the end of Load.
        If My.Settings.NeverUpdate = False Then
            remindme_box.Checked = True
        Else
            remindme_box.Checked = False
        End If

        Try

            ' The URL is the server plus a fixed path and the language code; with Language "FR" it
            ' ends in "liscence.FR.txt". A malformed server makes New Uri throw, which is caught
            ' and shown in Error_Form. The file is saved relative to the current working
            ' directory.
            Dim licenseUri As Uri = New Uri(My.Settings.Server & "/mstore/lisence/liscence." & My.Settings.Language & ".txt")


            LicenseDownloader.DownloadFileAsync(licenseUri, "lisence.txt")
        Catch ex As Exception

            Error_Form.Show()
            Error_Form.RichTextBox1.Text = ex.ToString
        End Try

        ' English uses the designer texts, so only FR and RU overwrite labels. Only the RU branch
        ' also sets Option_Settings.
        If My.Settings.Language = "FR" Then
            Language_FR.Checked = True
            Label_Settings.Text = "Paramètres"
            Cancel_Button.Text = "Annuler"
            OK_Button.Text = "Valider"
            BelsadexServer_Settings.Text = "Serveur belsadex: "
            OSLabel_Settings.Text = "Système d'exploitation : "
            Warning_Label1.Text = "Le changement de serveur peut rendre l'application inutilisable."
            Warning_Label2.Text = "Faites attention lors du changement de ce paramètre."
            Me.Text = "Paramètres"
            Language.Text = "Langage"
            About.Text = "À propos"
            Update_Page.Text = "Mise à jour"
            remindme_box.Text = "Me rappeler quand une mise à jour est disponible"


        End If
        If My.Settings.Language = "EN" Then
            Language_EN.Checked = True
        End If

        If My.Settings.Language = "RU" Then
            Language_RU.Checked = True
            Label_Settings.Text = "Настроиски"
            Cancel_Button.Text = "Отмена"
            OK_Button.Text = "Сохранить"
            BelsadexServer_Settings.Text = "Сервер belsadex:  "
            OSLabel_Settings.Text = "Операционная система : "
            Warning_Label1.Text = "Смена сервера может сделать приложение непригодным для использов."
            Warning_Label2.Text = "Будьте осторожны при изменении этого параметра."
            Me.Text = "Настроиски"
            Option_Settings.Text = "Параметры >>"
            Language.Text = "Язык"
            About.Text = "Около"
            Update_Page.Text = "Обновить"
            remindme_box.Text = "Напомнить мне, когда обновление доступно"

        End If

        ' On these systems the font is loaded from a file in the program folder.
        ' Families(0) is the only family that file adds.
        If My.Settings.OSShortName = "2000" Then
            Dim pfc = New System.Drawing.Text.PrivateFontCollection()
            pfc.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")

            Label_Settings.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
        ElseIf My.Settings.OSShortName = "XP" Then
            Dim pfc = New System.Drawing.Text.PrivateFontCollection()
            pfc.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")

            Label_Settings.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
        Else
            ' Other systems look up an installed family by name; size 20 is in points, the Font
            ' constructor's default unit.
            Label_Settings.Font = New Font("Segoe UI", 20, FontStyle.Regular)
        End If

        OSName_Settings.Text = My.Computer.Info.OSFullName
        SelectServer_Settings.Text = My.Settings.Server

        ' Same rule as remindme_box_CheckedChanged: green shield when reminders are on, red when
        ' off.
        If remindme_box.Checked = True Then
            PictureBox1.Image = My.Resources.green_shield
        Else
            PictureBox1.Image = My.Resources.red_shield
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Option_Settings_Click(sender As Object, e As EventArgs) Handles Option_Settings.Click
        ' The timer alone decides whether to expand or collapse, from OptionsShown.
        Slider.Start()
    End Sub

    Private Sub CLI_Settings_Click(sender As Object, e As EventArgs) Handles CLI_Settings.Click
        CLI.Show()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

    End Sub


    Private Sub Language_EN_CheckedChanged(sender As Object, e As EventArgs) Handles Language_EN.CheckedChanged

    End Sub

    Private Sub Language_FR_CheckedChanged(sender As Object, e As EventArgs) Handles Language_FR.CheckedChanged

    End Sub

    Private Sub LicenseReader_Tick(sender As Object, e As EventArgs) Handles LicenseReader.Tick
        ' Runs only after a successful download. The reader is closed before File.Delete because
        ' an open stream would block the deletion. Stopping the timer makes this a single read.
        Dim sr = New StreamReader("lisence.txt")
        RichTextBox1.Text = sr.ReadToEnd

        sr.Close()
        File.Delete("lisence.txt")
        LicenseReader.Stop()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
    End Sub


    Private Sub remindme_box_CheckedChanged(sender As Object, e As EventArgs) Handles remindme_box.CheckedChanged
        If remindme_box.Checked = True Then
            PictureBox1.Image = My.Resources.green_shield
        Else
            PictureBox1.Image = My.Resources.red_shield
        End If
    End Sub

    Private Sub ControlPanel_Picture_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Slider_Tick(sender As Object, e As EventArgs) Handles Slider.Tick
        ' Each expanding tick adds 10 until Height equals 464 exactly; from 244 that takes 22
        ' ticks (244 + 22 × 10 = 464). The equality test depends on starting from 244, as Load
        ' sets.
        If OptionsShown = "" Then
            If Option_Settings.Text = "Options >>" Then
                Option_Settings.Text = "Options <<"
            End If
            If Option_Settings.Text = "Параметры >>" Then
                Option_Settings.Text = "Параметры <<"
            End If


            ' The tab is shown only once the form is fully expanded.
            If Height = 464 Then
                TabControl1.Visible = True
                SelectServer_Settings.Visible = False
                OptionsShown = "t"
                Slider.Stop()
            Else
                Height = Height + 10
            End If
        Else
            ' When collapsing, the tab is hidden on the first tick, before any shrinking; 22 ticks
            ' of −10 bring 464 back to 244.
            SelectServer_Settings.Visible = True
            TabControl1.Visible = False
            If Option_Settings.Text = "Options <<" Then
                Option_Settings.Text = "Options >>"
            End If
            If Option_Settings.Text = "Параметры <<" Then
                Option_Settings.Text = "Параметры >>"
            End If
            If Height = 244 Then
                OptionsShown = ""
                Slider.Stop()
            Else
                Height = Height - 10
            End If
        End If
    End Sub


    Private Sub Belsadex_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Belsadex_Button.Click

        Dim belsadexbutton As New System.Diagnostics.Process
        ' Passing a URL as the file name hands it to the shell, which opens it in the default
        ' browser.
        belsadexbutton.StartInfo.FileName = "http://appserver.example/"
        belsadexbutton.Start()

    End Sub

    Private Sub LicenseDownloader_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles LicenseDownloader.DownloadFileCompleted
        ' Only a completed, uncancelled download starts the reader; on error or cancel the license
        ' box stays as it was.
        If e.Error Is Nothing AndAlso Not e.Cancelled Then
            LicenseReader.Start()
        End If
    End Sub
End Class
