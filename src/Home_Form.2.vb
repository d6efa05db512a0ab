' Opens a save-file prompt for a download, from either the apps path or the home path, and refuses
' while IsDownloadInProgress is set. Both methods build the dialog's file name and filter from
' FinalName and the selected ExtensionList item, then record the path taken in IsDownloadApps.
Imports System.Net

Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    Public Sub download_file()
        If IsDownloadInProgress = False Then
            SaveMyDownload.FileName = FinalName
            ' The filter uses the extension as its own label beside a wildcard pattern, so a
            ' selected item ".png" gives ".png| *.png"; ExtensionList needs a selection, or
            ' SelectedItem.ToString throws.
            SaveMyDownload.Filter = ExtensionList.SelectedItem.ToString() & "| *" & ExtensionList.SelectedItem.ToString()
            SaveMyDownload.ShowDialog()
            ' The flag is set only after the dialog closes, whatever the user chose in it.
            IsDownloadApps = True
        Else
            ' Only EN, FR and RU show a message; any other language value refuses silently.
            If My.Settings.Language = "EN" Then
                MsgBox("GalleRix can't download more than one file at the same time for the moment.", MsgBoxStyle.Information)
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("GalleRix ne peux pas télécharger plus d'un fichier à la fois pour l'instant.", MsgBoxStyle.Information)
            End If
            If My.Settings.Language = "RU" Then
                MsgBox("В данный момент GalleRix не может загрузить более одного файла одновременно.", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Public Sub download_file_home()
        If IsDownloadInProgress = False Then
            ' Here the flag is cleared before the dialog opens, which marks the home path.
            IsDownloadApps = False
            SaveMyHomeDownload.FileName = FinalName
            SaveMyHomeDownload.Filter = ExtensionList.SelectedItem.ToString() & "| *" & ExtensionList.SelectedItem.ToString()
            SaveMyHomeDownload.ShowDialog()
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("GalleRix can't download more than one file at the same time for the moment.", MsgBoxStyle.Information)
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("GalleRix ne peux pas télécharger plus d'un fichier à la fois pour l'instant.", MsgBoxStyle.Information)
            End If
            If My.Settings.Language = "RU" Then
                MsgBox("В данный момент GalleRix не может загрузить более одного файла одновременно.", MsgBoxStyle.Information)
            End If
        End If
    End Sub

End Class
