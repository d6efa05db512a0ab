<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class App_Update_OK
    Inherits System.Windows.Forms.Form

    'Form écrase la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App_Update_OK))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Progresse_Value = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Cancel_button = New System.Windows.Forms.Button()
        Me.Info = New System.Windows.Forms.Label()
        Me.Update_Picture = New System.Windows.Forms.PictureBox()
        Me.Label_Update = New System.Windows.Forms.Label()
        Me.Downloading_Update = New System.Net.WebClient()
        Me.Exec = New System.Diagnostics.Process()
        Me.End_App = New System.Windows.Forms.Timer(Me.components)
        Me.Timerdownload = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.Update_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Progresse_Value)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Location = New System.Drawing.Point(0, 72)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(404, 54)
        Me.Panel1.TabIndex = 20
        '
        'Progresse_Value
        '
        Me.Progresse_Value.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Progresse_Value.AutoSize = True
        Me.Progresse_Value.Location = New System.Drawing.Point(4, 21)
        Me.Progresse_Value.Name = "Progresse_Value"
        Me.Progresse_Value.Size = New System.Drawing.Size(24, 13)
        Me.Progresse_Value.TabIndex = 21
        Me.Progresse_Value.Text = "0 %"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(43, 16)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(349, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 20
        '
        'Cancel_button
        '
        Me.Cancel_button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_button.Location = New System.Drawing.Point(317, 132)
        Me.Cancel_button.Name = "Cancel_button"
        Me.Cancel_button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_button.TabIndex = 21
        Me.Cancel_button.Text = "Cancel"
        Me.Cancel_button.UseVisualStyleBackColor = True
        '
        'Info
        '
        Me.Info.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Info.AutoSize = True
        Me.Info.Location = New System.Drawing.Point(9, 137)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(265, 13)
        Me.Info.TabIndex = 22
        Me.Info.Text = "GalleRix is now downloading software update..."
        '
        'Update_Picture
        '
        Me.Update_Picture.BackColor = System.Drawing.Color.Transparent
        Me.Update_Picture.Image = Global.GalleRix.My.Resources.Resources.warn_icon
        Me.Update_Picture.Location = New System.Drawing.Point(3, 3)
        Me.Update_Picture.Name = "Update_Picture"
        Me.Update_Picture.Size = New System.Drawing.Size(32, 32)
        Me.Update_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Update_Picture.TabIndex = 24
        Me.Update_Picture.TabStop = False
        '
        'Label_Update
        '
        Me.Label_Update.AutoSize = True
        Me.Label_Update.BackColor = System.Drawing.Color.Transparent
        Me.Label_Update.Font = New System.Drawing.Font("Verdana", 16.0!)
        Me.Label_Update.ForeColor = System.Drawing.Color.Black
        Me.Label_Update.Location = New System.Drawing.Point(34, -2)
        Me.Label_Update.Name = "Label_Update"
        Me.Label_Update.Size = New System.Drawing.Size(197, 26)
        Me.Label_Update.TabIndex = 23
        Me.Label_Update.Text = "Software Update"
        '
        'Downloading_Update
        '
        Me.Downloading_Update.BaseAddress = ""
        Me.Downloading_Update.CachePolicy = Nothing
        Me.Downloading_Update.Credentials = Nothing
        Me.Downloading_Update.Encoding = CType(resources.GetObject("Downloading_Update.Encoding"), System.Text.Encoding)
        Me.Downloading_Update.Headers = CType(resources.GetObject("Downloading_Update.Headers"), System.Net.WebHeaderCollection)
        Me.Downloading_Update.QueryString = CType(resources.GetObject("Downloading_Update.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.Downloading_Update.UseDefaultCredentials = False
        '
        'Exec
        '
        Me.Exec.StartInfo.Domain = ""
        Me.Exec.StartInfo.LoadUserProfile = False
        Me.Exec.StartInfo.Password = Nothing
        Me.Exec.StartInfo.StandardErrorEncoding = Nothing
        Me.Exec.StartInfo.StandardOutputEncoding = Nothing
        Me.Exec.StartInfo.UserName = ""
        Me.Exec.SynchronizingObject = Me
        '
        'End_App
        '
        Me.End_App.Interval = 1000
        '
        'Timerdownload
        '
        Me.Timerdownload.Interval = 50
        '
        'App_Update_OK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BackgroundImage = Global.GalleRix.My.Resources.Resources.CBD_yellow
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(404, 167)
        Me.ControlBox = False
        Me.Controls.Add(Me.Update_Picture)
        Me.Controls.Add(Me.Label_Update)
        Me.Controls.Add(Me.Info)
        Me.Controls.Add(Me.Cancel_button)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "App_Update_OK"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Software Update"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Update_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Progresse_Value As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Cancel_button As System.Windows.Forms.Button
    Friend WithEvents Info As System.Windows.Forms.Label
    Friend WithEvents Update_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Update As System.Windows.Forms.Label
    Friend WithEvents Downloading_Update As System.Net.WebClient
    Friend WithEvents Exec As System.Diagnostics.Process
    Friend WithEvents End_App As System.Windows.Forms.Timer
    Friend WithEvents Timerdownload As System.Windows.Forms.Timer
End Class
