<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la listre des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Download_PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Version = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CloseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.CopyLabel3 = New System.Windows.Forms.Label()
        Me.CopyLabel2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CopyLabel1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.UpdateApp = New System.Net.WebClient()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Download_PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.logo_white
        Me.PictureBox1.Location = New System.Drawing.Point(6, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(210, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Download_PictureBox1
        '
        Me.Download_PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Download_PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Download_PictureBox1.Image = My.Resources.Resources.Loading_Thing
        Me.Download_PictureBox1.Location = New System.Drawing.Point(17, 192)
        Me.Download_PictureBox1.Name = "Download_PictureBox1"
        Me.Download_PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.Download_PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Download_PictureBox1.TabIndex = 21
        Me.Download_PictureBox1.TabStop = False
        '
        'Version
        '
        Me.Version.AutoSize = True
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.Color.White
        Me.Version.Location = New System.Drawing.Point(6, 91)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(147, 32)
        Me.Version.TabIndex = 22
        Me.Version.Text = "Version : "
        '
        'Copyright
        '
        Me.Copyright.AutoSize = True
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Verdana", 15.25!)
        Me.Copyright.ForeColor = System.Drawing.Color.White
        Me.Copyright.Location = New System.Drawing.Point(12, 123)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(114, 25)
        Me.Copyright.TabIndex = 23
        Me.Copyright.Text = "Copyright"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.25!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(50, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 20)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "System detection..."
        '
        'OpenTimer
        '
        Me.OpenTimer.Enabled = True
        Me.OpenTimer.Interval = 3000
        '
        'CloseTimer
        '
        Me.CloseTimer.Enabled = True
        Me.CloseTimer.Interval = 4000
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.standalone
        Me.PictureBox3.Location = New System.Drawing.Point(384, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(202, 67)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 29
        Me.PictureBox3.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.gradient
        Me.PictureBox5.Location = New System.Drawing.Point(105, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(285, 67)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 30
        Me.PictureBox5.TabStop = False
        '
        'CopyLabel3
        '
        Me.CopyLabel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CopyLabel3.AutoSize = True
        Me.CopyLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CopyLabel3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyLabel3.ForeColor = System.Drawing.Color.Transparent
        Me.CopyLabel3.Location = New System.Drawing.Point(325, 105)
        Me.CopyLabel3.Name = "CopyLabel3"
        Me.CopyLabel3.Size = New System.Drawing.Size(243, 16)
        Me.CopyLabel3.TabIndex = 32
        Me.CopyLabel3.Text = "conditions to use our products on our website."
        '
        'CopyLabel2
        '
        Me.CopyLabel2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CopyLabel2.AutoSize = True
        Me.CopyLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CopyLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyLabel2.ForeColor = System.Drawing.Color.Transparent
        Me.CopyLabel2.Location = New System.Drawing.Point(292, 90)
        Me.CopyLabel2.Name = "CopyLabel2"
        Me.CopyLabel2.Size = New System.Drawing.Size(295, 16)
        Me.CopyLabel2.TabIndex = 31
        Me.CopyLabel2.Text = "           You can get more information about the terms and"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(468, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 16)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "© Belsadex - 2022"
        '
        'CopyLabel1
        '
        Me.CopyLabel1.AutoSize = True
        Me.CopyLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CopyLabel1.ForeColor = System.Drawing.Color.White
        Me.CopyLabel1.Location = New System.Drawing.Point(118, 78)
        Me.CopyLabel1.Name = "CopyLabel1"
        Me.CopyLabel1.Size = New System.Drawing.Size(465, 13)
        Me.CopyLabel1.TabIndex = 34
        Me.CopyLabel1.Text = "                                         This program is protected by french laws " & _
    "about the intellectual property."
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Bottom
        Me.PictureBox2.Image = My.Resources.Resources.Bottom
        Me.PictureBox2.Location = New System.Drawing.Point(0, 67)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(586, 5)
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'UpdateApp
        '
        Me.UpdateApp.BaseAddress = ""
        Me.UpdateApp.CachePolicy = Nothing
        Me.UpdateApp.Credentials = Nothing
        Me.UpdateApp.Encoding = CType(resources.GetObject("UpdateApp.Encoding"), System.Text.Encoding)
        Me.UpdateApp.Headers = CType(resources.GetObject("UpdateApp.Headers"), System.Net.WebHeaderCollection)
        Me.UpdateApp.QueryString = CType(resources.GetObject("UpdateApp.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.UpdateApp.UseDefaultCredentials = False
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.gradient
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(586, 236)
        Me.ControlBox = False
        Me.Controls.Add(Me.CopyLabel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CopyLabel3)
        Me.Controls.Add(Me.CopyLabel2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.Download_PictureBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Download_PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Download_PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenTimer As System.Windows.Forms.Timer
    Friend WithEvents CloseTimer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents CopyLabel3 As System.Windows.Forms.Label
    Friend WithEvents CopyLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CopyLabel1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents UpdateApp As System.Net.WebClient

End Class
