''' <summary>
''' Offers the user an available update. OK opens App_Update_OK and closes the dialog. Cancel either
''' hides the dialog and sets SleepTimer to show it again after the chosen delay, or sets
''' NeverUpdate and closes. Load closes at once when NeverUpdate is set; otherwise it applies the
''' font and the language texts and starts an asynchronous download of the patch note. Once the
''' download completes, the loadpatchnote timer reads the file into RichTextBox1, and the field i
''' keeps it from being read twice. While the dialog is hidden, CheckWindow closes it when neither
''' Home_Form nor Settings_Dialog is visible.
''' </summary>
Public Class App_Update
    ''' <summary>
    ''' Stays 0 until the patch note has been copied into RichTextBox1, then becomes 1 so later
    ''' loadpatchnote ticks skip reading.
    ''' </summary>
    Dim i As Integer
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.OK
        App_Update_OK.Show()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Timer intervals are in milliseconds: index 0 gives 300000 (5 minutes), 1 gives 1800000
        ' (30 minutes), 2 gives 3600000 (60 minutes), and index 3 means never.
        If SelectedTime.SelectedIndex = 0 Then
            SleepTimer.Interval = 300000
            SleepTimer.Start()
            ' The form is hidden rather than closed so SleepTimer can show it again later.
            Me.Visible = False
            CheckWindow.Start()
        ElseIf SelectedTime.SelectedIndex = 1 Then
            SleepTimer.Interval = 1800000
            SleepTimer.Start()
            Me.Visible = False
            CheckWindow.Start()
        ElseIf SelectedTime.SelectedIndex = 2 Then
            SleepTimer.Interval = 3600000
            SleepTimer.Start()
            Me.Visible = False
            CheckWindow.Start()
        ElseIf SelectedTime.SelectedIndex = 3 Then
            ' App_Update_Load checks this flag and closes the dialog immediately when it is True.
            My.Settings.NeverUpdate = True
            Me.Close()
        End If
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub App_Update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.NeverUpdate = True Then
            ' Exit Sub stops the sound, the texts and the download from running for a form that is
            ' already closing.
            Me.Close()
            Exit Sub
        End If
        ' The reminder delay defaults to the first entry, 5 minutes.
        SelectedTime.SelectedIndex = 0
        Me.TopMost = True
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        ' On "2000" and "XP" the font is loaded from a file in the program folder, and
        ' Families(0) needs that file to load.
        If My.Settings.OSShortName = "2000" Then
            Dim My_Font_Collection = New System.Drawing.Text.PrivateFontCollection
            My_Font_Collection.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            Label_Update.Font = New System.Drawing.Font(My_Font_Collection.Families(0), 20, System.Drawing.FontStyle.Regular)

        ElseIf My.Settings.OSShortName = "XP" Then
            'we load font for XP 
            Dim My_Font_Collection_XP = New System.Drawing.Text.PrivateFontCollection
            My_Font_Collection_XP.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            Label_Update.Font = New System.Drawing.Font(My_Font_Collection_XP.Families(0), 20, System.Drawing.FontStyle.Regular)
        Else
            'we are under vista, we use the default font
            Label_Update.Font = New System.Drawing.Font("Segoe UI", 20, System.Drawing.FontStyle.Regular)
        End If

        'Language
        If My.Settings.Language = "FR" Then
            Me.Text = "Mise à jour"
            Label_Update.Text = "Mise à jour"
            UpdateInfo_Label.Text = "Une nouvelle mise à jour est disponible, pressez le bouton 'OK' pour l'installer."
            patch_note_label.Text = "Note de mise à jour"
            Info_Label1.Text = "Info: Si vous fermez l'application,"
            Info_Label2.Text = "nous ne pouvons pas vous le rappeler."

            remindlabel1.Text = "Me le rappeler dans :"
            ' FR and RU both move remindlabel1 to the same point, (165, 146).
            remindlabel1.Location = New System.Drawing.Point(165, 146)

            OK_Button.Text = "Installer"
            Cancel_Button.Text = "Plus tard"
        End If

        ' This is a separate If rather than ElseIf. Any language other than FR or RU keeps the
        ' designer texts.
        If My.Settings.Language = "RU" Then
            Me.Text = "Обновить"
            Label_Update.Text = "Обновить"
            UpdateInfo_Label.Text = "Доступно новое обновление программного обеспечения."
            patch_note_label.Text = "Патч Примечание"
            Info_Label1.Text = "Инфо: если вы "
            Info_Label2.Text = "закроете приложение, мы"
            ' Only the RU branch sets Info_Label3.
            Info_Label3.Text = "не можем напомнить вам обновить его."

            remindlabel1.Text = "Напомнить мне в :"
            remindlabel1.Location = New System.Drawing.Point(165, 146)

            OK_Button.Text = "Устанавливать"
            Cancel_Button.Text = "Отменить"
        End If

        'Add Patch Note
        Try
            ' With Language "FR", the address ends in mstore/update/patchnote.FR.txt after the
            ' Server prefix.
            Dim uriDownload As New Uri(My.Settings.Server & "mstore/update/patchnote." & My.Settings.Language & ".txt")
            ' The file is saved as patchnote.txt relative to the current directory. Because the
            ' download is asynchronous, the Catch only sees errors raised while starting it, such
            ' as a malformed Uri; later failures arrive in DownloadFileCompleted.
            DownloadPatchNote.DownloadFileAsync(uriDownload, "patchnote.txt")
        Catch ex As Exception
            Error_Form.Show()
            ' A message is set only for EN, FR and RU; any other language leaves the box's
            ' existing text.
            If My.Settings.Language = "EN" Then
                Error_Form.RichTextBox1.Text = "Unable to check update"
            End If
            If My.Settings.Language = "FR" Then
                Error_Form.RichTextBox1.Text = "Impossible de verifier les mises à jour"
            End If
            If My.Settings.Language = "RU" Then
                Error_Form.RichTextBox1.Text = "Невозможно проверить обновление"
            End If
            Me.Close()
        End Try

    End Sub

    Private Sub SleepTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SleepTimer.Tick
        Me.Visible = True
        ' Stopping the timer makes the dialog reappear once per Cancel, not repeatedly.
        SleepTimer.Stop()
        Me.TopMost = True
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
    End Sub

    Private Sub loadpatchnote_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadpatchnote.Tick
        ' A reader is opened on every tick, but the file content is read only on the first one.
        Dim objReader As New System.IO.StreamReader("patchnote.txt")
        If i = 0 Then
            RichTextBox1.Text = objReader.ReadToEnd()
            objReader.Close()
            i = 1
        ElseIf i = 1 Then
            objReader.Close()
        Else
            i = 1
        End If

    End Sub

    ''' <summary>
    ''' The patch note is read only once its download has completed, neither failed nor cancelled.
    ''' </summary>
    Private Sub DownloadPatchNote_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles DownloadPatchNote.DownloadFileCompleted
        If e.Error Is Nothing AndAlso Not e.Cancelled Then
            loadpatchnote.Start()
        End If
    End Sub

    Private Sub End_App_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckWindow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckWindow.Tick
        ' The dialog closes only when both Home_Form and Settings_Dialog are not visible.
        If Home_Form.Visible = True Then

        Else
            If Settings_Dialog.Visible = True Then

            Else
                Me.Close()
            End If

        End If
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
