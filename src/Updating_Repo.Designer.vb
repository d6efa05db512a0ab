<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Updating_Repo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Updating_Repo))
        Me.Allfiles = New System.Windows.Forms.ProgressBar()
        Me.Currentfile = New System.Windows.Forms.ProgressBar()
        Me.Label_Update = New System.Windows.Forms.Label()
        Me.Update_Picture = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CurrentValue = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Allvalue = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WebClient1 = New System.Net.WebClient()
        CType(Me.Update_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Allfiles
        '
        Me.Allfiles.Location = New System.Drawing.Point(8, 130)
        Me.Allfiles.Name = "Allfiles"
        Me.Allfiles.Size = New System.Drawing.Size(384, 14)
        Me.Allfiles.TabIndex = 0
        '
        'Currentfile
        '
        Me.Currentfile.Location = New System.Drawing.Point(8, 96)
        Me.Currentfile.Name = "Currentfile"
        Me.Currentfile.Size = New System.Drawing.Size(384, 14)
        Me.Currentfile.TabIndex = 1
        '
        'Label_Update
        '
        Me.Label_Update.AutoSize = True
        Me.Label_Update.BackColor = System.Drawing.Color.Transparent
        Me.Label_Update.Font = New System.Drawing.Font("Verdana", 16.0!)
        Me.Label_Update.ForeColor = System.Drawing.Color.White
        Me.Label_Update.Location = New System.Drawing.Point(43, 7)
        Me.Label_Update.Name = "Label_Update"
        Me.Label_Update.Size = New System.Drawing.Size(230, 26)
        Me.Label_Update.TabIndex = 25
        Me.Label_Update.Text = "Updating repository"
        '
        'Update_Picture
        '
        Me.Update_Picture.BackColor = System.Drawing.Color.Transparent
        Me.Update_Picture.Image = My.Resources.Resources.warn_icon
        Me.Update_Picture.Location = New System.Drawing.Point(12, 12)
        Me.Update_Picture.Name = "Update_Picture"
        Me.Update_Picture.Size = New System.Drawing.Size(32, 32)
        Me.Update_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Update_Picture.TabIndex = 26
        Me.Update_Picture.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Current download: "
        '
        'CurrentValue
        '
        Me.CurrentValue.AutoSize = True
        Me.CurrentValue.Location = New System.Drawing.Point(98, 80)
        Me.CurrentValue.Name = "CurrentValue"
        Me.CurrentValue.Size = New System.Drawing.Size(24, 13)
        Me.CurrentValue.TabIndex = 28
        Me.CurrentValue.Text = "0 %"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Total progress :"
        '
        'Allvalue
        '
        Me.Allvalue.AutoSize = True
        Me.Allvalue.Location = New System.Drawing.Point(86, 114)
        Me.Allvalue.Name = "Allvalue"
        Me.Allvalue.Size = New System.Drawing.Size(24, 13)
        Me.Allvalue.TabIndex = 30
        Me.Allvalue.Text = "0 %"
        '
        'WebClient1
        '
        Me.WebClient1.BaseAddress = ""
        Me.WebClient1.CachePolicy = Nothing
        Me.WebClient1.Credentials = Nothing
        Me.WebClient1.Encoding = CType(resources.GetObject("WebClient1.Encoding"), System.Text.Encoding)
        Me.WebClient1.Headers = CType(resources.GetObject("WebClient1.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient1.QueryString = CType(resources.GetObject("WebClient1.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient1.UseDefaultCredentials = False
        '
        'Updating_Repo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.CBD
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(400, 157)
        Me.ControlBox = False
        Me.Controls.Add(Me.Allvalue)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CurrentValue)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Update_Picture)
        Me.Controls.Add(Me.Label_Update)
        Me.Controls.Add(Me.Currentfile)
        Me.Controls.Add(Me.Allfiles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Updating_Repo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Updating repository...."
        Me.TopMost = True
        CType(Me.Update_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Allfiles As System.Windows.Forms.ProgressBar
    Friend WithEvents Currentfile As System.Windows.Forms.ProgressBar
    Friend WithEvents Update_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Update As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CurrentValue As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Allvalue As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents WebClient1 As System.Net.WebClient
End Class
