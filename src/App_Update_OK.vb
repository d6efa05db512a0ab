''' <summary>
''' Downloads the newest installer and runs it, showing a progress bar while the download runs. Load
''' translates the labels, picks a font and starts Timerdownload. Its tick starts an asynchronous
''' WebClient-style download of "mstore/update/lastversion.exe" from the configured server. Progress
''' events fill the bar, and the completion event launches the saved setup file and then starts
''' End_App, which exits the application. The Cancel_button handler sets the shared cancel flag
''' before aborting, so the completion event skips the install.
''' </summary>
Public Class App_Update_OK
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub App_Update_OK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Language = "FR" Then
            Me.Text = "Mise à jour"
            Label_Update.Text = "Mise à jour"
            Info.Text = "GalleRix téléchage la mise à jour..."
        End If
        If My.Settings.Language = "RU" Then
            Me.Text = "Обновить"
            Label_Update.Text = "Обновить"
            Info.Text = "Загрузка обновления..."
        End If
        ' Windows 2000 and XP take the font from the bundled Segoe UI.ttf under the startup
        ' folder, and Families(0) is the family that file adds. Other systems ask for the
        ' installed Segoe UI by name.
        If My.Settings.OSShortName = "2000" Then
            Dim Pri = New System.Drawing.Text.PrivateFontCollection()
            Pri.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            Label_Update.Font = New System.Drawing.Font(Pri.Families(0), 20, FontStyle.Regular)
        ElseIf My.Settings.OSShortName = "XP" Then
            Dim Pri = New System.Drawing.Text.PrivateFontCollection()
            Pri.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            Label_Update.Font = New System.Drawing.Font(Pri.Families(0), 20, FontStyle.Regular)
        Else
            Label_Update.Font = New System.Drawing.Font("Segoe UI", 20, FontStyle.Regular)
        End If
        Timerdownload.Start()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_button.Click
        ' The flag must be set before CancelAsync, because cancelling still raises
        ' DownloadFileCompleted, and that handler reads the flag to decide whether to run the
        ' installer.
        Home_Form.Show()
        cancel = True
        Downloading_Update.CancelAsync()
        Me.Close()

    End Sub

    Private Sub Label_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Update.Click

    End Sub

    Private Sub Downloading_Update_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles Downloading_Update.DownloadProgressChanged
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ' ProgressPercentage runs from 0 to 100, so the bar's range must cover that span; for
        ' example, 512 KB of 2048 KB gives 25 and shows "25 %".
        ProgressBar1.Value = e.ProgressPercentage
        Progresse_Value.Text = e.ProgressPercentage & " %"
    End Sub
    ''' <summary>
    ''' Set only by the cancel handler; while it is False, a finished download goes on to install.
    ''' </summary>
    Dim cancel As Boolean
    Private Sub Downloading_Update_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles Downloading_Update.DownloadFileCompleted
        If cancel = False Then
            If e.Error IsNot Nothing Then
                Error_Form.Show()
                Error_Form.RichTextBox1.Text = e.Error.ToString
                Exit Sub
            End If
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Marquee
            ' Once the installer has been launched, cancelling is disabled, since the download is
            ' over and the app is about to exit.
            Cancel_button.Enabled = False
            ' This is the same relative name the download saved to, so both resolve against the
            ' current working directory.
            Exec.StartInfo.FileName = "GalleRix Setup.exe"
            Exec.Start()
            ' Exiting through a timer, instead of directly, gives the installer time to start
            ' before the app closes.
            End_App.Start()
        End If

    End Sub

    Private Sub End_App_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End_App.Tick
        ' Stopping first makes this tick fire only once.
        End_App.Stop()
        Application.Exit()
    End Sub

    Private Sub Timerdownload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerdownload.Tick
        ' Stopping the timer first means one tick starts one download.
        Timerdownload.Stop()
        Try
            Dim myUri As New System.Uri(My.Settings.Server + "mstore/update/lastversion.exe")
            Downloading_Update.DownloadFileAsync(myUri, "GalleRix Setup.exe")
        Catch ex As Exception
            ' Setting up the URI or starting the download failed, so the bar goes back to marquee
            ' and the exception text is shown in Error_Form.
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Marquee
            Error_Form.Show()
            Error_Form.RichTextBox1.Text = ex.ToString
        End Try
    End Sub
End Class
