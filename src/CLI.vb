Imports System.IO

Public Class CLI
    Dim arg1 As String 'Arg for the string (All the line, modifiable or not)
    Dim arg2 As String 'Arg for the file to download
    Dim arg3 As String 'Arg for the path of the file downloaded
    Dim WithEvents CLI_WebCLI1 As New Net.WebClient 'web client 1 for updating
    Dim WithEvents CLI_WebCLI2 As New Net.WebClient 'web client 2 for updating
    Dim WithEvents CLI_WebCLI3 As New Net.WebClient 'web client 3 for updating
    Dim CLI_reader As System.IO.StreamReader
    Dim sw As Stopwatch 'stopwatch for count time
    Dim i As Integer
    Dim CLI_lists As Integer 'lists that repo update still downloads
    Dim CLI_lists_failed As Boolean 'a list of repo update failed

    Public Sub CLI_Enablebutton()
        CLI_OK_BUTTON.Enabled = True
        CLI_RTB.ScrollToCaret()
        CLI_RTB.ScrollToCaret()
    End Sub
    Public Sub CLI_access()
        If arg1 = "access main security grid" Then
            arg1 = "access: PERMISSION DENIED."
            CLI_Add_line()
            CLI_accesstimer.Start()
        Else
            arg1 = "access: PERMISSION DENIED."
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            CLI_Add_line()
        End If
    End Sub

    Public Sub CLI_Add_User_line()
        CLI_RTB.AppendText(vbCrLf & "> " & arg1) 'Add user's string into the CLI with the user's signature on the line before
        CLI_RTB.ScrollToCaret()
    End Sub

    Public Sub CLI_Add_User()
        CLI_RTB.AppendText("> " & arg1) 'Add user's string into the CLI with the user's signature
        CLI_RTB.ScrollToCaret()
    End Sub

    Public Sub CLI_Add_line()
        CLI_RTB.AppendText(vbCrLf & arg1) 'Add a line into the CLI
        CLI_RTB.ScrollToCaret()
    End Sub

    Public Sub CLI_Modify_line()
        Try
            CLI_RTB.Clear() 'Erase
            CLI_RTB.AppendText(vbCrLf & arg1) 'Add a line into the CLI
            CLI_RTB.ScrollToCaret()
        Catch ex As Exception
            'Ignored
        End Try
    End Sub

    Public Sub CLI_Add() 'Write something into the CLI without a line
        CLI_RTB.AppendText(arg1) 'Write something into the CLI BUT without a line
        CLI_RTB.ScrollToCaret()
    End Sub

    Public Sub CLI_Exec_Command()
        Try
            If arg1.StartsWith("help") Then 'What at the beggining
                arg1 = "help: Show help"
                CLI_Add_line()
                arg1 = "repo: <download/clear/list/open/run/update> <package's name>"
                CLI_Add_line()
                arg1 = "cls: clear your console"
                CLI_Add_line()
            ElseIf arg1.StartsWith("repo") Then
                CLI_repo()
            ElseIf arg1.StartsWith("access") Then
                CLI_access()
            ElseIf arg1.StartsWith("cls") Then
                CLI_cls()
            Else
                arg1 = "Unknown command. Try 'help' to get a list of possible commands." 'Unknown command
                CLI_Add_line()
            End If
        Catch ex As Exception
            arg1 = "Unknown command. Try 'help' to get a list of possible commands." 'Unknown command
            CLI_Add_line()
            arg1 = "Error: " & ex.ToString()
            CLI_Add_line()
            CLI_Enablebutton()
        End Try
    End Sub

    Public Sub CLI_repo()
        CLI_OK_BUTTON.Enabled = False
        If arg1.StartsWith("repo download ") Then 'Download a package
            arg2 = arg1.Replace("repo download ", "") 'Get what we want to donwload (Will be found soon)
            arg1 = ""
            CLI_Add_line() 'Return Line
            If My.Computer.FileSystem.FileExists("name.mstore") Then
                If My.Computer.FileSystem.FileExists("name_url.mstore") AndAlso My.Computer.FileSystem.FileExists("name_extensions.mstore") Then
                    arg1 = "Reading repo's list..." 'Package name
                    CLI_Add_line()
                    Dim lines() As String 'Declaring a string for repo's list (name)
                    lines = System.IO.File.ReadAllLines("name.mstore") 'Read all lines from name.mstore to put them into lines()
                    ListBox1.Items.Clear()
                    ListBox1.Items.AddRange(lines) 'Add the repo's list (name) content to the ListBox1

                    Dim urls() As String 'Declaring a string for repo's list (name_url)
                    urls = System.IO.File.ReadAllLines("name_url.mstore") 'Read all lines from name_url.mstore to put them into urls()
                    ListBox2.Items.Clear()
                    ListBox2.Items.AddRange(urls) 'Add the repo's list (name_url) content to the ListBox2

                    Dim extensions() As String 'Declaring a string for repo's list (extension)
                    extensions = System.IO.File.ReadAllLines("name_extensions.mstore") 'Read all lines from name_extension.mstore to put them into extensions()
                    ListBox3.Items.Clear()
                    ListBox3.Items.AddRange(extensions) 'Add the repo's list (name_extension) content to the ListBox3

                    Dim notfound As String = "false" 'Error false

                    Try 'Check if it exist
                        arg1 = "Searching " & arg2 & "..." 'Package name
                        CLI_Add_line()
                        ListBox1.SelectedItem = arg2 'Select the package's name
                        arg1 = "Package: " & ListBox1.SelectedItem.ToString() 'Display package's name working
                        CLI_Add_line()
                        arg1 = "Package ID: " & ListBox1.SelectedIndex.ToString() 'Display package's id found
                        ListBox2.SelectedIndex = ListBox1.SelectedIndex 'Select the package's id (url) in listbox2
                        ListBox3.SelectedIndex = ListBox1.SelectedIndex 'Select the package's id (extension) in listbox3
                        CLI_Add_line() 'New line into the CLI
                    Catch ex As Exception 'Erro for the search
                        CLI_Enablebutton()
                        arg1 = "Package not found" 'If the file can't be found, stop the function
                        notfound = "true" 'Erro True
                        CLI_Add_line() 'New line into the CLI
                    End Try

                    'notfound is true if the package can't be found
                    If notfound = "false" Then 'If no error
                        'PROCESS TO DOWNLOAD THE FILE... (IF EXIST)
                        arg1 = "Downloading " & arg2 & "..." 'Downloading package
                        CLI_Add_line() 'New line into the CLI

                        'Find the URL of the file
                        Try
                            Dim downloadapp As Uri = New Uri(ListBox2.SelectedItem.ToString()) 'Make sure correct URL
                            arg3 = "download/" & Path.GetFileName(ListBox1.SelectedItem.ToString() & ListBox3.SelectedItem.ToString()) 'File download path, kept in the folder
                            arg1 = "URL: " & ListBox2.SelectedItem.ToString() 'Display URL DL working
                            CLI_Add_line() 'New line into the CLI
                            arg1 = "Output: " & arg3 'Display output path working
                            CLI_Add_line() 'New line into the CLI

                            'Check if download folder exist
                            If System.IO.Directory.Exists("download") Then
                                Try
                                    CLI_DownloadClient.DownloadFileAsync(downloadapp, arg3) 'Download the file
                                    ListBox1.SelectedIndex = 0 'Disabling selectedindex
                                    sw = System.Diagnostics.Stopwatch.StartNew() 'Enable stopwatch to count time
                                Catch ex As Exception
                                    CLI_Enablebutton()
                                    arg1 = "The package you searched isn't available or the server is down." 'The package you searched isn't available
                                    CLI_Add_line() 'New line into the CLI
                                End Try
                            Else
                                'Make the folder if don't exist
                                Try
                                    System.IO.Directory.CreateDirectory("download") 'Make the folder to download our element
                                    CLI_DownloadClient.DownloadFileAsync(downloadapp, arg3) 'Download the file
                                    ListBox1.SelectedIndex = 0 'Disabling selectedindex
                                    sw = System.Diagnostics.Stopwatch.StartNew() 'Enable stopwatch to count time
                                Catch ex As Exception
                                    CLI_Enablebutton()
                                    arg1 = "The package you searched isn't available." 'The package you searched isn't available
                                    CLI_Add_line() 'New line into the CLI
                                End Try
                            End If
                        Catch ex As Exception
                            CLI_Enablebutton()
                            arg1 = "The package you searched isn't available." 'The package you searched isn't available
                            CLI_Add_line() 'New line into the CLI
                        End Try
                    End If
                Else
                    CLI_Enablebutton()
                    arg1 = "We can't download it, repo isn't updated. (a file is missing)"
                    CLI_Add_line() 'New line into the CLI
                End If
            Else
                CLI_Enablebutton()
                arg1 = "We can't download it, repo isn't updated. (a file is missing)"
                CLI_Add_line() 'New line into the CLI
            End If
        ElseIf arg1.StartsWith("repo run ") Then 'Run a package
            arg2 = arg1.Replace("repo run ", "") 'Get what we want to run (Will be found soon)
            If My.Computer.FileSystem.FileExists("name.mstore") Then
                If My.Computer.FileSystem.FileExists("name_url.mstore") AndAlso My.Computer.FileSystem.FileExists("name_extensions.mstore") Then
                    arg1 = "Reading repo's list..." 'Package name
                    CLI_Add_line()
                    Dim lines() As String 'Declaring a string
                    lines = System.IO.File.ReadAllLines("name.mstore") 'Read all lines from name.mstore to put them into lines()
                    ListBox1.Items.Clear()
                    ListBox1.Items.AddRange(lines) 'Add the repo's list (name) content to the ListBox1

                    Dim extensions() As String 'Declaring a string for repo's list (extension)
                    extensions = System.IO.File.ReadAllLines("name_extensions.mstore") 'Read all lines from name_extension.mstore to put them into extensions()
                    ListBox3.Items.Clear()
                    ListBox3.Items.AddRange(extensions) 'Add the repo's list (name_extension) content to the ListBox3

                    Dim notfound As String = "false" 'Error false

                    Try 'Check if it exist
                        arg1 = "Searching " & arg2 & "..." 'Package name
                        CLI_Add_line()
                        ListBox1.SelectedItem = arg2 'Select the package's name
                        arg1 = "Package: " & ListBox1.SelectedItem.ToString() 'Display package's name working
                        CLI_Add_line()
                        arg1 = "Package ID: " & ListBox1.SelectedIndex.ToString() 'Display package's id found
                        ListBox3.SelectedIndex = ListBox1.SelectedIndex 'Select the extension id
                        CLI_Add_line() 'New line into the CLI
                    Catch ex As Exception 'Erro for the search
                        CLI_Enablebutton()
                        arg1 = "Package not found" 'If the file can't be found, stop the function 
                        notfound = "true" 'Erro True
                        CLI_Add_line() 'New line into the CLI
                    End Try

                    'notfound is true if the package can't be found
                    If notfound = "false" Then 'If no error
                        'PROCESS TO LAUNCH THE FILE... (IF EXIST)
                        arg1 = "Launching " & arg2 & "..." 'Launching package
                        CLI_Add_line() 'New line into the CLI

                        arg3 = "download/" & Path.GetFileName(ListBox1.SelectedItem.ToString() & ListBox3.SelectedItem.ToString()) 'File download path, kept in the folder
                        arg1 = "Location: " & arg3 'Display Location working
                        CLI_Add_line() 'New line into the CLI

                        'Check if download folder exist
                        If System.IO.Directory.Exists("download") Then
                            'Check if file exist !
                            If System.IO.File.Exists(arg3) Then 'Check if the path where the file should be is correct
                                arg1 = "Launched: " & arg3 'Display Path of the launched file working
                                CLI_Add_line() 'New line into the CLI
                                CLI_runner.StartInfo.FileName = arg3 'Indicate the name of the file
                                CLI_Enablebutton()
                                CLI_runner.Start() 'Start the file
                                ListBox1.SelectedIndex = 0 'Disabling selectedindex
                            Else
                                'Can't find the file
                                arg1 = "We can't launch '" & arg2 & "' because the file dosen't exist." 'We can't launch the file because the file dosen't exist
                                CLI_Add_line()
                            End If
                        Else
                            arg1 = "We can't launch '" & arg2 & "' because the download folder dosen't exist." 'We can't launch the file because there is no download folder
                            CLI_Add_line()
                        End If
                        CLI_Enablebutton()
                    End If
                Else
                    CLI_Enablebutton()
                    arg1 = "We can't run it, repo isn't updated. (a file is missing)"
                    CLI_Add_line() 'New line into the CLI
                End If
            Else
                CLI_Enablebutton()
                arg1 = "We can't run it, repo isn't updated. (a file is missing)"
                CLI_Add_line() 'New line into the CLI
            End If
            CLI_Enablebutton()
        ElseIf arg1.StartsWith("repo update") Then
            arg1 = "removing old content..." 'Removing old content
            CLI_Add_line()
            If My.Computer.FileSystem.FileExists("name.mstore") Then
                System.IO.File.Delete("name.mstore") 'Delete the name.mstore
                arg1 = "name.mstore removed" 'name.mstore removed
                CLI_Add_line()
            Else
                arg1 = "name.mstore not found" 'name.mstore not found
                CLI_Add_line()
            End If
            If My.Computer.FileSystem.FileExists("name_url.mstore") Then
                System.IO.File.Delete("name_url.mstore") 'Delete the name_url.mstore
                arg1 = "name_url.mstore removed" 'name_url.mstore removed
                CLI_Add_line()
            Else
                arg1 = "name_url.mstore not found" 'name_url.mstore not found
                CLI_Add_line()
            End If
            arg1 = "Downloading new files..." 'Downloading new files
            CLI_Add_line()
            CLI_lists = 3
            CLI_lists_failed = False
            arg1 = "Server: http://repo-host.example"
            CLI_Add_line()
            arg1 = "http://repo-host.example/mstore/repo/name.mstore" 'Make sure correct URL
            Dim downloadterm As Uri = New Uri(arg1)
            CLI_WebCLI1.DownloadFileAsync(downloadterm, "name.mstore") 'Retrieve the repo's list (name)

            arg1 = "http://repo-host.example/mstore/repo/name_url.mstore" 'Make sure correct URL
            Dim downloadterm2 As Uri = New Uri(arg1)
            CLI_WebCLI2.DownloadFileAsync(downloadterm2, "name_url.mstore") 'Retrieve the repo's list (name_url)

            arg1 = "http://repo-host.example/mstore/repo/name_extensions.mstore" 'Make sure correct URL
            Dim downloadterm3 As Uri = New Uri(arg1)
            CLI_WebCLI3.DownloadFileAsync(downloadterm3, "name_extensions.mstore") 'Retrieve the repo's list (name_extension)
        ElseIf arg1.StartsWith("repo clear") Then
            arg2 = arg1.Replace("repo clear ", "") 'Get what we want to clear (Don't replace anything)
            arg1 = "clearing download directory..."
            CLI_Add_line() 'New line into the CLI
            Try
                System.IO.Directory.Delete("download", True) 'Delete folder and subfolder
                arg1 = "Directory cleared !" 'Directory cleared
                CLI_Add_line() 'New line into the CLI
            Catch ex As DirectoryNotFoundException
                arg1 = "The directory was already cleared." 'No directory to delete
                CLI_Add_line() 'New line into the CLI
                CLI_Enablebutton()
            Catch ex As Exception
                arg1 = "Error: " & ex.Message 'The directory can't be deleted
                CLI_Add_line() 'New line into the CLI
            End Try
            CLI_Enablebutton()
        ElseIf arg1.StartsWith("repo list") Then
            arg2 = arg1.Replace("repo list ", "") 'Get what we want to list (Don't replace anything)
            arg1 = "Listing repo..." 'Listing repo...
            CLI_Add_line()
            arg1 = "" 'Just to make sure the list are in another loop
            CLI_Add_line()
            Try
                Dim lines() As String 'Declaring a string
                lines = System.IO.File.ReadAllLines("name.mstore") 'Read all lines from name.mstore to put them into lines()
                ListBox1.Items.Clear()
                ListBox1.Items.AddRange(lines) 'Add the repo's list (name) content to the ListBox1

                Dim index As Integer
                For index = 0 To ListBox1.Items.Count - 1
                    CLI_RTB.Text = CLI_RTB.Text & ListBox1.Items(index) & vbCrLf
                Next
                arg1 = "End of the list" 'End of the list
                CLI_Add_line() 'New line into the CLI
            Catch ex As Exception
                arg1 = "Repo isn't updated. Please update it before using this command." 'Error
                CLI_Add_line() 'New line into the CLI
                CLI_Enablebutton()
            End Try
            CLI_Enablebutton()
        ElseIf arg1.StartsWith("repo open") Then
            If System.IO.Directory.Exists("download") Then
                arg1 = "Opening 'download' folder"
                CLI_Add_line() 'New line into the CLI
                CLI_runner.StartInfo.FileName = "download" 'Indicate the name of the file
                CLI_Enablebutton()
                CLI_runner.Start() 'Start the file
            Else
                arg1 = "We can't open it because the folder dosen't exist."
                CLI_Add_line()
                CLI_OK_BUTTON.Enabled = True
            End If
        Else
            arg1 = "repo: <download/clear/list/open/run/update> <optional: package's name>" 'Unknown command
            CLI_Add_line() 'New line into the CLI
            CLI_Enablebutton()
        End If
    End Sub

    Public Sub CLI_cls()
        If arg1 = "cls" Then
            CLI_RTB.Clear() 'Clear the console
        End If
    End Sub
    Private Sub CLI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        arg1 = "GalleRix CLI version 1.4 Embedded"
        CLI_Add() '1st ligne (reserved for version)
        arg1 = "This program is protected by french laws about the intellectual property." 'Intellectual Property
        CLI_Add_line() 'New line into the CLI
        arg1 = "You can get more information about the terms and conditions to use our products on our website, http://vendor-site.example/legals/ ." 'French Law About Intelluctual Property
        CLI_Add_line() 'New line into the CLI
        arg1 = "/!\ Don't forget to update repo, use 'repo update' to do it. Without it, some ressources can't be found" 'Important Message
        CLI_Add_line() 'New line into the CLI
        arg1 = "_________________________________________________________________________________________________________" 'Line
        CLI_Add_line() 'New line into the CLI
        arg1 = ""
        CLI_Add_line() 'New line into the CLI
    End Sub

    Private Sub CLI_Button_Click(sender As Object, e As EventArgs) Handles CLI_OK_BUTTON.Click
        'Get the text from TextBox
        arg1 = CLI_TextBox.Text 'This is the argument that we send to the CLI txt box

        'Erase the TextBox
        CLI_TextBox.Clear() 'Erase the TextBox

        'Add the user's text into the CLI
        CLI_Add_User_line() 'Add user's string into the CLI

        'DO THE CLI PROCESS
        CLI_Exec_Command() 'Function for executing the CLI commands
    End Sub
    Private Sub CLI_TextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CLI_TextBox.KeyPress
    End Sub

    Private Sub CLI_TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CLI_TextBox.KeyDown
    End Sub

    Private Sub CLI_TextBox_TextChanged(sender As Object, e As EventArgs) Handles CLI_TextBox.TextChanged
    End Sub
    Private Sub CLI_Toolbar_HF_Click(sender As Object, e As EventArgs) Handles CLI_Toolbar_HF.Click

    End Sub

    Private Sub CLI_timer_download_Tick(sender As Object, e As EventArgs) Handles CLI_timer_download.Tick
        CLI_Modify_line() 'Just a trigger if the stopwatch is added
    End Sub

    Private Sub CLI_DownloadClient_DownloadProgressChanged(sender As System.Object, e As System.Net.DownloadProgressChangedEventArgs) Handles CLI_DownloadClient.DownloadProgressChanged
        Dim DownloadSpeed As Decimal 'Speed Live per sec
        Dim DownloadSpeedAjust As Decimal 'Rounded speed
        DownloadSpeed = ((e.BytesReceived / Math.Max(sw.ElapsedMilliseconds, 1)) / 1000) 'Get the download speed (MB per sec)
        DownloadSpeedAjust = Math.Round(DownloadSpeed, 2) 'Ajust the download speed, a float with just 2 digit after the comma 
        arg1 = "Download progress: " & e.ProgressPercentage & "% | Download Speed: " & DownloadSpeedAjust.ToString() & " MB/s" 'Return the information about the download 
        CLI_timer_download.Start() 'Timer start
    End Sub

    Private Sub CLI_DownloadClient_DownloadFileCompleted(sender As System.Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles CLI_DownloadClient.DownloadFileCompleted
        CLI_timer_download.Stop() 'Timer stop
        If e.Error IsNot Nothing Then
            arg1 = "The package you searched isn't available or the server is down." 'The download failed
            CLI_Add_line() 'New line into the CLI
        Else
            'Return success message
            arg1 = "Download completed !" 'Downloading complete
            CLI_Modify_line() 'New line into the CLI
            arg1 = "The file is in " & arg3 'Return success output message
            CLI_Add_line() 'New line into the CLI
        End If
        CLI_Enablebutton()
        sw.Stop() 'Reset stopwatch, important
        sw.Reset() 'Reset.
    End Sub

    Private Sub CLI_WebCLI_DownloadFileCompleted(sender As System.Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles CLI_WebCLI1.DownloadFileCompleted, CLI_WebCLI2.DownloadFileCompleted, CLI_WebCLI3.DownloadFileCompleted
        If e.Error IsNot Nothing Then
            CLI_lists_failed = True
            arg1 = "Error: " & e.Error.Message 'A list can't be downloaded
            CLI_Add_line()
        End If
        CLI_lists -= 1
        If CLI_lists = 0 Then 'Once the three lists are in
            If CLI_lists_failed = False Then
                arg1 = "Repo is now up to date !"
                CLI_Add_line()
            End If
            CLI_Enablebutton()
        End If
    End Sub
    Private Sub CLI_accesstimer_Tick(sender As Object, e As EventArgs) Handles CLI_accesstimer.Tick
        arg1 = "...and..."
        CLI_Add()
        CLI_accesstimer2.Start()
        CLI_accesstimer.Stop()
        CLI_OK_BUTTON.Enabled = False
    End Sub

    Private Sub CLI_accesstimer2_Tick(sender As Object, e As EventArgs) Handles CLI_accesstimer2.Tick
        i = i + 1
        If i = 25 Then
            CLI_accesstimer2.Stop()
            CLI_accesstimer2.Interval = 100
            i = 0
            CLI_Enablebutton()
        Else
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            arg1 = "YOU DIDN'T SAY THE MAGIC WORD!"
            CLI_Add_line()
            CLI_Add_line()
            CLI_Add_line()
        End If
    End Sub
    Private Sub CLI_OpenAbout_Click(sender As Object, e As EventArgs) Handles CLI_OpenAbout.Click
        CLI_About.Show()
    End Sub

    Private Sub CLI_OpenAbout_MouseHover(sender As Object, e As EventArgs) Handles CLI_OpenAbout.MouseHover
    End Sub

    Private Sub CLI_OpenAbout_MouseLeave(sender As Object, e As EventArgs) Handles CLI_OpenAbout.MouseLeave
        CLI_OpenAbout.Image = My.Resources.pict__toolbar_pannel_ms_windows_vista_user_interface_vector_stencils_library1
    End Sub

    Private Sub CLI_OpenAbout_MouseEnter(sender As Object, e As EventArgs) Handles CLI_OpenAbout.MouseEnter
        CLI_OpenAbout.Image = My.Resources.true_hover
    End Sub

    Private Sub CLI_OpenAbout_MouseDown(sender As Object, e As MouseEventArgs) Handles CLI_OpenAbout.MouseDown
        CLI_OpenAbout.Image = My.Resources.false_hover
    End Sub

    Private Sub CLI_OpenAbout_MouseUp(sender As Object, e As MouseEventArgs) Handles CLI_OpenAbout.MouseUp
        CLI_OpenAbout.Image = My.Resources.true_hover
    End Sub
End Class
