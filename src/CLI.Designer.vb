<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CLI
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CLI))
        Me.CLI_RTB = New System.Windows.Forms.RichTextBox()
        Me.CLI_TextBox = New System.Windows.Forms.TextBox()
        Me.CLI_OK_BUTTON = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.CLI_timer_download = New System.Windows.Forms.Timer(Me.components)
        Me.CLI_DownloadClient = New System.Net.WebClient()
        Me.CLI_runner = New System.Diagnostics.Process()
        Me.CLI_accesstimer = New System.Windows.Forms.Timer(Me.components)
        Me.CLI_accesstimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CLI_OpenAbout = New System.Windows.Forms.Label()
        Me.CLI_Toolbar_HF = New System.Windows.Forms.PictureBox()
        Me.Logo_HF = New System.Windows.Forms.PictureBox()
        CType(Me.CLI_Toolbar_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logo_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CLI_RTB
        '
        Me.CLI_RTB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLI_RTB.BackColor = System.Drawing.Color.Black
        Me.CLI_RTB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CLI_RTB.ForeColor = System.Drawing.Color.LightGray
        Me.CLI_RTB.Location = New System.Drawing.Point(0, 91)
        Me.CLI_RTB.Name = "CLI_RTB"
        Me.CLI_RTB.ReadOnly = True
        Me.CLI_RTB.Size = New System.Drawing.Size(635, 187)
        Me.CLI_RTB.TabIndex = 9
        Me.CLI_RTB.Text = ""
        '
        'CLI_TextBox
        '
        Me.CLI_TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLI_TextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CLI_TextBox.Location = New System.Drawing.Point(1, 286)
        Me.CLI_TextBox.Name = "CLI_TextBox"
        Me.CLI_TextBox.Size = New System.Drawing.Size(550, 20)
        Me.CLI_TextBox.TabIndex = 1
        '
        'CLI_OK_BUTTON
        '
        Me.CLI_OK_BUTTON.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLI_OK_BUTTON.Location = New System.Drawing.Point(557, 284)
        Me.CLI_OK_BUTTON.Name = "CLI_OK_BUTTON"
        Me.CLI_OK_BUTTON.Size = New System.Drawing.Size(75, 23)
        Me.CLI_OK_BUTTON.TabIndex = 11
        Me.CLI_OK_BUTTON.Text = "OK"
        Me.CLI_OK_BUTTON.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(256, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(52, 43)
        Me.ListBox1.TabIndex = 12
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(314, 12)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(59, 43)
        Me.ListBox2.TabIndex = 13
        Me.ListBox2.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(379, 12)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(59, 43)
        Me.ListBox3.TabIndex = 14
        Me.ListBox3.Visible = False
        '
        'CLI_timer_download
        '
        '
        'CLI_DownloadClient
        '
        Me.CLI_DownloadClient.BaseAddress = ""
        Me.CLI_DownloadClient.CachePolicy = Nothing
        Me.CLI_DownloadClient.Credentials = Nothing
        Me.CLI_DownloadClient.Encoding = CType(resources.GetObject("CLI_DownloadClient.Encoding"), System.Text.Encoding)
        Me.CLI_DownloadClient.Headers = CType(resources.GetObject("CLI_DownloadClient.Headers"), System.Net.WebHeaderCollection)
        Me.CLI_DownloadClient.QueryString = CType(resources.GetObject("CLI_DownloadClient.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.CLI_DownloadClient.UseDefaultCredentials = False
        '
        'CLI_runner
        '
        Me.CLI_runner.StartInfo.Domain = ""
        Me.CLI_runner.StartInfo.LoadUserProfile = False
        Me.CLI_runner.StartInfo.Password = Nothing
        Me.CLI_runner.StartInfo.StandardErrorEncoding = Nothing
        Me.CLI_runner.StartInfo.StandardOutputEncoding = Nothing
        Me.CLI_runner.StartInfo.UserName = ""
        Me.CLI_runner.SynchronizingObject = Me
        '
        'CLI_accesstimer
        '
        Me.CLI_accesstimer.Interval = 500
        '
        'CLI_accesstimer2
        '
        '
        'CLI_OpenAbout
        '
        Me.CLI_OpenAbout.AutoSize = True
        Me.CLI_OpenAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CLI_OpenAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CLI_OpenAbout.ForeColor = System.Drawing.SystemColors.Control
        Me.CLI_OpenAbout.Image = My.Resources.toolbar_over
        Me.CLI_OpenAbout.Location = New System.Drawing.Point(12, 72)
        Me.CLI_OpenAbout.Name = "CLI_OpenAbout"
        Me.CLI_OpenAbout.Size = New System.Drawing.Size(134, 13)
        Me.CLI_OpenAbout.TabIndex = 15
        Me.CLI_OpenAbout.Text = " About GalleRix CLI"
        '
        'CLI_Toolbar_HF
        '
        Me.CLI_Toolbar_HF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLI_Toolbar_HF.Image = CType(resources.GetObject("CLI_Toolbar_HF.Image"), System.Drawing.Image)
        Me.CLI_Toolbar_HF.Location = New System.Drawing.Point(-21, 66)
        Me.CLI_Toolbar_HF.Name = "CLI_Toolbar_HF"
        Me.CLI_Toolbar_HF.Size = New System.Drawing.Size(677, 25)
        Me.CLI_Toolbar_HF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CLI_Toolbar_HF.TabIndex = 7
        Me.CLI_Toolbar_HF.TabStop = False
        '
        'Logo_HF
        '
        Me.Logo_HF.BackColor = System.Drawing.Color.Transparent
        Me.Logo_HF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Logo_HF.Image = My.Resources.logo
        Me.Logo_HF.Location = New System.Drawing.Point(12, 5)
        Me.Logo_HF.Name = "Logo_HF"
        Me.Logo_HF.Size = New System.Drawing.Size(157, 50)
        Me.Logo_HF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo_HF.TabIndex = 8
        Me.Logo_HF.TabStop = False
        '
        'CLI
        '
        Me.AcceptButton = Me.CLI_OK_BUTTON
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Background_Wallpaper5k
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(635, 311)
        Me.Controls.Add(Me.CLI_OpenAbout)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.CLI_OK_BUTTON)
        Me.Controls.Add(Me.CLI_TextBox)
        Me.Controls.Add(Me.CLI_Toolbar_HF)
        Me.Controls.Add(Me.CLI_RTB)
        Me.Controls.Add(Me.Logo_HF)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(651, 347)
        Me.Name = "CLI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GalleRix CLI"
        CType(Me.CLI_Toolbar_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logo_HF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CLI_Toolbar_HF As System.Windows.Forms.PictureBox
    Friend WithEvents Logo_HF As System.Windows.Forms.PictureBox
    Friend WithEvents CLI_RTB As System.Windows.Forms.RichTextBox
    Friend WithEvents CLI_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CLI_OK_BUTTON As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents CLI_timer_download As System.Windows.Forms.Timer
    Friend WithEvents CLI_DownloadClient As System.Net.WebClient
    Friend WithEvents CLI_runner As System.Diagnostics.Process
    Friend WithEvents CLI_accesstimer As System.Windows.Forms.Timer
    Friend WithEvents CLI_accesstimer2 As System.Windows.Forms.Timer
    Friend WithEvents CLI_OpenAbout As System.Windows.Forms.Label

End Class
