''' <summary>
''' Sets the heading font, shows a French warning when the URL_Windows setting holds one of two
''' marker values, then moves Home_Form to its third tab and closes at once. Its load code never
''' leaves the form open.
''' </summary>
Public Class Checking_PC

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
    End Sub
    ''' <summary>
    ''' Filled with the full OS name only on the XP path; otherwise it stays Nothing.
    ''' </summary>
    Dim Windows As String
    Private Sub CheckingPC_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If My.Settings.OSShortName = "2000" Then
            Dim Pri = New System.Drawing.Text.PrivateFontCollection()
            Pri.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            Label_CheckingPC.Font = New System.Drawing.Font(Pri.Families(0), 20, FontStyle.Regular)
        ElseIf My.Settings.OSShortName = "XP" Then
            Dim Pri = New System.Drawing.Text.PrivateFontCollection()
            Pri.AddFontFile(Application.StartupPath & "/font/Segoe UI.ttf")
            Label_CheckingPC.Font = New System.Drawing.Font(Pri.Families(0), 20, FontStyle.Regular)
            ' Only the XP branch records the OS name.
            Windows = My.Computer.Info.OSFullName
        Else
            Label_CheckingPC.Font = New System.Drawing.Font("Segoe UI", 20, FontStyle.Regular)
        End If
        If My.Settings.URL_Windows = "NONE" Then
            Timer1.Stop()
            MsgBox("Votre système n'as pas pû être identifiée, nous allons vous rediriger vers la page de mise à jour généraliste.", MsgBoxStyle.Exclamation)
            ' The marker is replaced with an empty string, so the "Unsupported" check below cannot
            ' match the same value, and a later load in this session shows no warning.
            My.Settings.URL_Windows = ""
        End If
        If My.Settings.URL_Windows = "Unsupported" Then
            Timer1.Stop()
            MsgBox("Votre système à été détéctée comme non supporté car il est trop récent. Vous allez consulter une page de mise à jour généraliste.", MsgBoxStyle.Exclamation)
            My.Settings.URL_Windows = ""
        End If


        ' Index 2 is the tab Home_Form shows once this check is done.
        Home_Form.HF_TabControl.SelectedIndex = 2
        Me.Close()
    End Sub

    Private Sub Label_CheckingPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_CheckingPC.Click

    End Sub

End Class
