Imports System.Net
Imports System.IO
Imports System.Drawing.Text
Public Class Update1
    ''' <summary>
    ''' Update_Number holds how many updates the list contains, and Installed_Number counts the
    ''' steps taken by the bypass timer. Checker_Installer compares the two to decide when to move
    ''' to the finish tab.
    ''' </summary>
    Private Update_Number As Integer
    Private Installed_Number As Integer
    ''' <summary>
    ''' This string is built once, when the form instance is created, from the OS short name
    ''' setting. The load handler copies it into Url_Download, and Download_Update fetches from it.
    ''' </summary>
    Private download_url_string As String = "http://store-updates.example/mstore/" & My.Settings.OSShortName & "/update.7z"

    Private Sub Update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Url_Download.Text = download_url_string
        ' Both counters are reset on each load, so a reopened form starts counting from zero.
        Update_Number = 0
        Installed_Number = 0

        ' The archive and extracted folder left by an earlier run are removed first, so the new
        ' download and extraction start from an empty state.
        If My.Computer.FileSystem.FileExists("update.7z") Then
            My.Computer.FileSystem.DeleteFile("update.7z")
        End If
        If My.Computer.FileSystem.DirectoryExists("update") Then
            My.Computer.FileSystem.DeleteDirectory("update", FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        'Free font embed
        Select Case My.Settings.OSShortName
            ' On "2000" and "XP", Segoe UI is loaded into a private collection from the font
            ' folder beside the executable, and its first family is used. Other systems name the
            ' font directly, at the same size of 20.
            Case "2000"
                Dim pfc As New PrivateFontCollection()
                pfc.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
                Update_Label.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                Label1_ListUpdate.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                Label_DownloadUpdate.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                Label_Install.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                LabelEnd_Title.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                LabelEnd_SubTitle.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
            Case "XP"
                Dim pfc As New PrivateFontCollection
                pfc.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
                Update_Label.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                Label1_ListUpdate.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                Label_DownloadUpdate.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                Label_Install.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                LabelEnd_Title.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
                LabelEnd_SubTitle.Font = New Font(pfc.Families(0), 20, FontStyle.Regular)
            Case Else
                Update_Label.Font = New Font("Segoe UI", 20, FontStyle.Regular)
                Label1_ListUpdate.Font = New Font("Segoe UI", 20, FontStyle.Regular)
                Label_DownloadUpdate.Font = New Font("Segoe UI", 20, FontStyle.Regular)
                Label_Install.Font = New Font("Segoe UI", 20, FontStyle.Regular)
                LabelEnd_Title.Font = New Font("Segoe UI", 20, FontStyle.Regular)
                LabelEnd_SubTitle.Font = New Font("Segoe UI", 20, FontStyle.Regular)
        End Select

        ' Each line of the downloaded list becomes an item in both list boxes, so the install list
        ' mirrors the list shown to the user. A download or read failure shows the exception text
        ' in Error_Form and keeps whatever items were already added.
        Dim Update_file As String
        Try
            'Download list update
            WebClient_List.DownloadFile(My.Settings.Server & "/mstore/" & My.Settings.OSShortName & "/" & "list.mstore", "list.mstore")
            For Each Update_file In File.ReadAllLines("list.mstore")
                ListBox_ListUpdate.Items.Add(Update_file)
                ListBox_Install.Items.Add(Update_file)
            Next
        Catch ex As Exception
            Error_Form.RichTextBox1.Text = ex.ToString
            Error_Form.Show()
        End Try
    End Sub

    Private Sub Next_ListUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Next_ListUpdate.Click
        ' The tab switches to download and the asynchronous download starts. Update_Number is then
        ' set to the number of listed updates, which Install_Update_Exited uses to know when the
        ' last one has run.
        TabControl1.SelectedIndex = 1
        Download_Update()
        Update_Number = ListBox_ListUpdate.Items.Count
    End Sub
    Public Sub Download_Update()
        Try
            Dim url As New Uri(download_url_string)
            ' DownloadFileAsync returns at once. Progress reaches the bar through
            ' DownloadProgressChanged, and Checker_Download advances the tab once the bar reads
            ' 100. An exception thrown before the download starts only fills Error_Form's text
            ' box; the form is not shown.
            WebClient_Download.DownloadFileAsync(url, "update.7Z")
        Catch ex As Exception
            Error_Form.RichTextBox1.Text = ex.ToString
        End Try
    End Sub

    Private Sub Cancel_ListUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_ListUpdate.Click
        Home_Form.Show()
        Me.Close()
    End Sub

    Private Sub Bypass_Download_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bypass_Download.Tick
        ' Each tick adds 10 to the download bar, and Checker_Download treats a value of 100 as a
        ' finished download.
        ProgressBar_Download.Increment(10)
    End Sub

    Private Sub Checker_Download_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checker_Download.Tick
        If ProgressBar_Download.Value = 100 Then
            ' Stopping the timer here keeps it from reselecting the install tab on later ticks.
            TabControl1.SelectedIndex = 2
            Checker_Download.Stop()
        End If
    End Sub

    Private Sub Bypass_Install_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bypass_Install.Click
        Bypass_Installer.Start()
        CuteLoadIcon_Install.Visible = True
    End Sub

    Private Sub Install_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Install_Button.Click
        Install_Button.Enabled = False
        CuteLoadIcon_Install.Visible = True
        ' The first item is selected before UnZip starts, and UnZip's Exited handler then begins
        ' running the updates from that entry.
        ListBox_Install.SelectedIndex = 0
        UnZip.Start()
    End Sub

    Private Sub Checker_Installer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checker_Installer.Tick
        ' Either condition ends the install phase: the bypass counter reaching Update_Number, or
        ' the bar reaching 100, which Install_Update_Exited sets after the last update. Both
        ' timers stop before the finish tab is shown.
        If Installed_Number = Update_Number Or ProgressBar_Install.Value = 100 Then
            Checker_Installer.Stop()
            Bypass_Installer.Stop()
            TabControl1.SelectedIndex = 3
            Status_Install.Text = "Finished"
        End If
        ' Progress is update_installed as a share of Update_Number. For example, 5 of 12 gives
        ' about 41.67, which is rounded to 42 when assigned to the Integer Value.
        ProgressBar_Install.Value = (update_installed / Update_Number) * 100
    End Sub

    Private Sub Bypass_Installer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bypass_Installer.Tick
        ' Update_Number is fixed at 10 here. Ten ticks, each adding 10 to the bar and 1 to
        ' Installed_Number, bring both to the values Checker_Installer tests.
        Update_Number = 10
        If Installed_Number <> Update_Number Then
            Checker_Installer.Start()
            ProgressBar_Install.Increment(10)
            Installed_Number += 1
            Status_Install.Text = "Bypass the installation :D"
        End If
    End Sub

    Private Sub Button_Bypass_Download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_Download.Click
        Bypass_Download.Start()
    End Sub

    Private Sub Reboot_Later_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reboot_Later_End.Click
        Me.Close()
    End Sub

    Private Sub Reboot_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reboot_End.Click
        Me.Close()
    End Sub

    Private Sub WebClient_Download_DownloadProgressChanged(ByVal sender As System.Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles WebClient_Download.DownloadProgressChanged
        ProgressBar_Download.Value = e.ProgressPercentage
    End Sub

    Private Sub UnZip_Exited(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnZip.Exited
        ' update_installed restarts at zero and the checker timer begins before the first update
        ' runs. The archive is deleted once extraction has ended.
        ListBox_Install.SelectedIndex = 0
        update_installed = 0
        Checker_Installer.Start()
        My.Computer.FileSystem.DeleteFile("update.7z")

        ListBox_Install.SelectedIndex = 0
        ' wusa.exe receives the word "update" and the quoted path of the selected file inside the
        ' extracted update folder. Command_Install shows the same command without the quotes.
        Install_Update.StartInfo.Arguments = "update """ & Application.StartupPath & "\update\" & ListBox_Install.SelectedItem.ToString & """"
        Install_Update.StartInfo.FileName = "C:\Windows\System32\wusa.exe"

        Command_Install.Text = "update " & Application.StartupPath & "\update\" & ListBox_Install.SelectedItem.ToString
        Install_Update.Start()
    End Sub

    Private update_installed As Integer
    ''' <summary>
    ''' The count rises each time a wusa process exits. Once it equals Update_Number, the bar is set
    ''' to 100 for Checker_Installer; otherwise the next list item is selected and started the same
    ''' way. The updates therefore run one after another, each starting only when the previous one
    ''' has exited.
    ''' </summary>
    Private Sub Install_Update_Exited(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Install_Update.Exited
        Try
            update_installed += 1
            If update_installed = Update_Number Then
                ProgressBar_Install.Value = 100
            Else
                ListBox_Install.SelectedIndex += 1

                Install_Update.StartInfo.Arguments = "update """ & Application.StartupPath & "\update\" & ListBox_Install.SelectedItem.ToString & """"
                Install_Update.StartInfo.FileName = "C:\Windows\System32\wusa.exe"
                Command_Install.Text = "update " & Application.StartupPath & "\update\" & ListBox_Install.SelectedItem.ToString
                Install_Update.Start()
            End If
        Catch ex As Exception
            Error_Form.RichTextBox1.Text = ex.ToString
            Error_Form.Show()
        End Try
    End Sub

    Private Sub Check_progresbar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_progresbar.Tick

    End Sub
End Class
