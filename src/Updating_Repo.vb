' Downloads three list files from the server named in My.Settings.Server one after another, then
' opens Home_Form and closes this form. Load starts the first download, and each
' DownloadFileCompleted event starts the next one, so the chain moves forward only through that
' handler. The finishedfile counter is shared by the handlers: it picks the next file and sets the
' overall progress bar. Any failure shows Error_Form and closes this form, which ends the chain.
Imports System.Net
Public Class Updating_Repo
    ''' <summary>
    ''' Number of downloads completed so far (0 to 3). The completion handler uses it to choose the
    ''' next file, and the progress handler uses it to work out the overall percentage.
    ''' </summary>
    Dim finishedfile As Integer
    Private Sub Allfiles_Click(sender As Object, e As EventArgs) Handles Allfiles.Click

    End Sub

    Private Sub Currentfile_Click(sender As Object, e As EventArgs) Handles Currentfile.Click

    End Sub

    Private Sub Updating_Repo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reset before the first download so the completion handler's count starts from zero each
        ' time the form loads.
        finishedfile = 0


        Try
            ' The path is appended to the Server setting with no separator, so that setting must
            ' end with "/" to give a valid address.
            Dim a_File As New Uri(My.Settings.Server + "mstore/apps/data/alist.mstore")
            ' DownloadFileAsync returns at once and saves the file under the current working
            ' directory. This Try only catches errors raised when the call starts, such as a
            ' malformed address. Errors during the transfer arrive later in DownloadFileCompleted
            ' through e.Error.
            WebClient1.DownloadFileAsync(a_File, "alist.mstore")

        Catch ex As Exception
            ' The English message is set and shown first, so languages other than EN, FR and RU
            ' still get a message. A matching language block below then overwrites the same
            ' controls.
            Error_Form.Text = "Error: Can't connect to internet."
            Error_Form.Error_Label.Text = "Error: Can't connect to internet."
            Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
            Error_Form.Show()
            If My.Settings.Language = "EN" Then
                Error_Form.Text = "Error: Can't connect to internet."
                Error_Form.Error_Label.Text = "Error: Can't connect to internet."
                Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
                Error_Form.Show()
            End If
            If My.Settings.Language = "FR" Then
                Error_Form.Text = "Erreur: Impossible de se connecter à internet."
                Error_Form.Error_Label.Text = "Erreur: Impossible de se connecter à internet."
                Error_Form.RichTextBox1.Text = "Il nous est impossible de nous connecter à ''" + My.Settings.Server + "''. Verifiez si vous êtes bien connecté(e) à Internet et si vos paramètre DNS sont correct."
                Error_Form.Show()
            End If
            If My.Settings.Language = "RU" Then
                Error_Form.Text = "Ошибка: не удается подключиться к интернету."
                Error_Form.Error_Label.Text = "Ошибка: не удается подключиться к интернету."
                Error_Form.RichTextBox1.Text = "Мы не можем подключиться к «" + My.Settings.Server + "». Убедитесь, что вы подключены к Интернету и правильны ли ваши настройки DNS."
                Error_Form.Show()
            End If
            ' No download has started at this point, so closing the form ends the sequence and
            ' Home_Form is not reached.
            Me.Close()
        End Try
        
    End Sub

    Private Sub WebClient1_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles WebClient1.DownloadProgressChanged
        Try


            ' The current bar follows the active file's own 0–100 percentage. It starts again for
            ' each of the three files.
            Currentfile.Value = e.ProgressPercentage
            ' Overall progress counts only finished files. While the first file downloads it is 0.
            ' During the second file, 1*100/3 = 33.33 becomes 33, and during the third, 2*100/3 =
            ' 66.67 becomes 67, because the bar holds whole numbers. No progress event follows the
            ' last completion, so the bar does not pass 67 here.
            Allfiles.Value = finishedfile * 100 / 3
            CurrentValue.Text = e.ProgressPercentage & " %"
            ' Uses the bar's value after conversion, so the label shows the whole number and not
            ' the fractional result.
            Allvalue.Text = Allfiles.Value & " %"
        Catch ex As Exception
            ' Handles the same way as a failed start: a localized message is shown and the form is
            ' closed.
            Error_Form.Text = "Error: Can't connect to internet."
            Error_Form.Error_Label.Text = "Error: Can't connect to internet."
            Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
            Error_Form.Show()
            If My.Settings.Language = "EN" Then
                Error_Form.Text = "Error: Can't connect to internet."
                Error_Form.Error_Label.Text = "Error: Can't connect to internet."
                Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
                Error_Form.Show()
            End If
            If My.Settings.Language = "FR" Then
                Error_Form.Text = "Erreur: Impossible de se connecter à internet."
                Error_Form.Error_Label.Text = "Erreur: Impossible de se connecter à internet."
                Error_Form.RichTextBox1.Text = "Il nous est impossible de nous connecter à ''" + My.Settings.Server + "''. Verifiez si vous êtes bien connecté(e) à Internet et si vos paramètre DNS sont correct."
                Error_Form.Show()
            End If
            If My.Settings.Language = "RU" Then
                Error_Form.Text = "Ошибка: не удается подключиться к интернету."
                Error_Form.Error_Label.Text = "Ошибка: не удается подключиться к интернету."
                Error_Form.RichTextBox1.Text = "Мы не можем подключиться к «" + My.Settings.Server + "». Убедитесь, что вы подключены к Интернету и правильны ли ваши настройки DNS."
                Error_Form.Show()
            End If
            Me.Close()
        End Try
    End Sub

    Private Sub WebClient1_DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WebClient1.DownloadFileCompleted
        ' A failed download stops the chain, as a failed start does.
        If e.Error IsNot Nothing Then
            ' Shows the full exception text, which includes the error type and stack trace. The
            ' title and label are not changed here.
            Error_Form.RichTextBox1.Text = e.Error.ToString
            Error_Form.Show()
            Me.Close()
            Exit Sub
        End If

        ' Counted only after the error check, so a failed file never moves the chain on to the
        ' next one.
        finishedfile += 1
        ' A WebClient runs one asynchronous operation at a time, so each next file is requested
        ' only from this completion event. The order is alist, then elist (count 1), then ulist
        ' (count 2).
        If finishedfile = 1 Then
            Try
                Dim a_File As New Uri(My.Settings.Server + "mstore/apps/data/elist.mstore")
                ' Completion of this download raises this handler again with the count at 2.
                WebClient1.DownloadFileAsync(a_File, "elist.mstore")
            Catch ex As Exception
                Error_Form.Text = "Error: Can't connect to internet."
                Error_Form.Error_Label.Text = "Error: Can't connect to internet."
                Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
                Error_Form.Show()
                If My.Settings.Language = "EN" Then
                    Error_Form.Text = "Error: Can't connect to internet."
                    Error_Form.Error_Label.Text = "Error: Can't connect to internet."
                    Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
                    Error_Form.Show()
                End If
                If My.Settings.Language = "FR" Then
                    Error_Form.Text = "Erreur: Impossible de se connecter à internet."
                    Error_Form.Error_Label.Text = "Erreur: Impossible de se connecter à internet."
                    Error_Form.RichTextBox1.Text = "Il nous est impossible de nous connecter à ''" + My.Settings.Server + "''. Verifiez si vous êtes bien connecté(e) à Internet et si vos paramètre DNS sont correct."
                    Error_Form.Show()
                End If
                If My.Settings.Language = "RU" Then
                    Error_Form.Text = "Ошибка: не удается подключиться к интернету."
                    Error_Form.Error_Label.Text = "Ошибка: не удается подключиться к интернету."
                    Error_Form.RichTextBox1.Text = "Мы не можем подключиться к «" + My.Settings.Server + "». Убедитесь, что вы подключены к Интернету и правильны ли ваши настройки DNS."
                    Error_Form.Show()
                End If
                ' Closing here stops the chain after the first file. The alist file that already
                ' downloaded stays on disk.
                Me.Close()
            End Try
        ElseIf finishedfile = 2 Then
            Try
                Dim a_File As New Uri(My.Settings.Server + "mstore/apps/data/ulist.mstore")
                ' Completion of this download raises this handler again with the count at 3.
                WebClient1.DownloadFileAsync(a_File, "ulist.mstore")
            Catch ex As Exception
                Error_Form.Text = "Error: Can't connect to internet."
                Error_Form.Error_Label.Text = "Error: Can't connect to internet."
                Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
                Error_Form.Show()
                If My.Settings.Language = "EN" Then
                    Error_Form.Text = "Error: Can't connect to internet."
                    Error_Form.Error_Label.Text = "Error: Can't connect to internet."
                    Error_Form.RichTextBox1.Text = "We can't connect to ''" + My.Settings.Server + "''. Make sure that you're connected to Internet and if your DNS settings are correct."
                    Error_Form.Show()
                End If
                If My.Settings.Language = "FR" Then
                    Error_Form.Text = "Erreur: Impossible de se connecter à internet."
                    Error_Form.Error_Label.Text = "Erreur: Impossible de se connecter à internet."
                    Error_Form.RichTextBox1.Text = "Il nous est impossible de nous connecter à ''" + My.Settings.Server + "''. Verifiez si vous êtes bien connecté(e) à Internet et si vos paramètre DNS sont correct."
                    Error_Form.Show()
                End If
                If My.Settings.Language = "RU" Then
                    Error_Form.Text = "Ошибка: не удается подключиться к интернету."
                    Error_Form.Error_Label.Text = "Ошибка: не удается подключиться к интернету."
                    Error_Form.RichTextBox1.Text = "Мы не можем подключиться к «" + My.Settings.Server + "». Убедитесь, что вы подключены к Интернету и правильны ли ваши настройки DNS."
                    Error_Form.Show()
                End If
                ' Closing here stops the chain before the third file, leaving alist and elist on
                ' disk.
                Me.Close()
            End Try
        ElseIf finishedfile = 3 Then
            ' Reached only after all three downloads succeed. Home_Form is shown before this form
            ' closes.
            Home_Form.Show()
            Me.Close()


        End If
    End Sub

End Class
