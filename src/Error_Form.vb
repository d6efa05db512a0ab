' Shows an error dialog: on load it picks the label font according to the OS setting, swaps in
' French or Russian text, plays the asterisk sound and stays on top; its button closes it.
Imports System.Drawing.Text

Public Class Error_Form

    Private Sub Error_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "2000" and "XP" settings load the bundled Segoe UI file privately, while any other
        ' value asks for the installed font by name.
        If My.Settings.OSShortName = "2000" Then
            Dim M As New PrivateFontCollection()
            ' The file is in the program folder, and AddFontFile throws if it is
            ' missing.
            M.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            ' Families(0) takes the face just added, at 20 points.
            Me.Error_Label.Font = New Font(M.Families(0), 20, FontStyle.Regular)
        ElseIf My.Settings.OSShortName = "XP" Then
            Dim M As New PrivateFontCollection()
            M.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            Me.Error_Label.Font = New Font(M.Families(0), 20, FontStyle.Regular)
        Else
            Me.Error_Label.Font = New Font("Segoe UI", 20, FontStyle.Regular)
        End If

        ' Any other language keeps the designer's text.
        If My.Settings.Language = "FR" Then
            Me.Text = "Erreur"
            Me.Error_Label.Text = "Erreur"
        End If

        If My.Settings.Language = "RU" Then
            Me.Text = "Ошибка"
            Me.Error_Label.Text = "Ошибка"
        End If

        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        Me.TopMost = True
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
