<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class App_Update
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App_Update))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Update_Picture = New System.Windows.Forms.PictureBox()
        Me.Label_Update = New System.Windows.Forms.Label()
        Me.UpdateInfo_Label = New System.Windows.Forms.Label()
        Me.patch_note_label = New System.Windows.Forms.Label()
        Me.SelectedTime = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Info_Label3 = New System.Windows.Forms.Label()
        Me.Info_Label2 = New System.Windows.Forms.Label()
        Me.Info_Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.remindlabel1 = New System.Windows.Forms.Label()
        Me.SleepTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DownloadPatchNote = New System.Net.WebClient()
        Me.loadpatchnote = New System.Windows.Forms.Timer(Me.components)
        Me.CheckWindow = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Update_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(196, 270)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(206, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(106, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(97, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Install Later"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.Color.Transparent
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(97, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Install now"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Update_Picture
        '
        Me.Update_Picture.BackColor = System.Drawing.Color.Transparent
        Me.Update_Picture.Image = My.Resources.Resources.warn_icon
        Me.Update_Picture.Location = New System.Drawing.Point(3, 3)
        Me.Update_Picture.Name = "Update_Picture"
        Me.Update_Picture.Size = New System.Drawing.Size(32, 32)
        Me.Update_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Update_Picture.TabIndex = 17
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
        Me.Label_Update.TabIndex = 16
        Me.Label_Update.Text = "Software Update"
        '
        'UpdateInfo_Label
        '
        Me.UpdateInfo_Label.AutoSize = True
        Me.UpdateInfo_Label.Location = New System.Drawing.Point(5, 11)
        Me.UpdateInfo_Label.Name = "UpdateInfo_Label"
        Me.UpdateInfo_Label.Size = New System.Drawing.Size(387, 13)
        Me.UpdateInfo_Label.TabIndex = 18
        Me.UpdateInfo_Label.Text = "A new software update is available, you can install it by pressing the ""OK"" butto" & _
            "n"
        '
        'patch_note_label
        '
        Me.patch_note_label.AutoSize = True
        Me.patch_note_label.Location = New System.Drawing.Point(12, 30)
        Me.patch_note_label.Name = "patch_note_label"
        Me.patch_note_label.Size = New System.Drawing.Size(62, 13)
        Me.patch_note_label.TabIndex = 21
        Me.patch_note_label.Text = "Patch note:"
        '
        'SelectedTime
        '
        Me.SelectedTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectedTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectedTime.FormattingEnabled = True
        Me.SelectedTime.Items.AddRange(New Object() {"5 minutes", "30 minutes", "1 hours", "Never"})
        Me.SelectedTime.Location = New System.Drawing.Point(273, 143)
        Me.SelectedTime.Name = "SelectedTime"
        Me.SelectedTime.Size = New System.Drawing.Size(121, 21)
        Me.SelectedTime.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Info_Label3)
        Me.Panel1.Controls.Add(Me.Info_Label2)
        Me.Panel1.Controls.Add(Me.Info_Label1)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.remindlabel1)
        Me.Panel1.Controls.Add(Me.UpdateInfo_Label)
        Me.Panel1.Controls.Add(Me.SelectedTime)
        Me.Panel1.Controls.Add(Me.patch_note_label)
        Me.Panel1.Location = New System.Drawing.Point(0, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(406, 206)
        Me.Panel1.TabIndex = 23
        '
        'Info_Label3
        '
        Me.Info_Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Info_Label3.AutoSize = True
        Me.Info_Label3.Location = New System.Drawing.Point(5, 189)
        Me.Info_Label3.Name = "Info_Label3"
        Me.Info_Label3.Size = New System.Drawing.Size(0, 13)
        Me.Info_Label3.TabIndex = 27
        '
        'Info_Label2
        '
        Me.Info_Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Info_Label2.AutoSize = True
        Me.Info_Label2.Location = New System.Drawing.Point(5, 177)
        Me.Info_Label2.Name = "Info_Label2"
        Me.Info_Label2.Size = New System.Drawing.Size(160, 13)
        Me.Info_Label2.TabIndex = 26
        Me.Info_Label2.Text = "we can't remind you to update it."
        '
        'Info_Label1
        '
        Me.Info_Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Info_Label1.AutoSize = True
        Me.Info_Label1.Location = New System.Drawing.Point(5, 164)
        Me.Info_Label1.Name = "Info_Label1"
        Me.Info_Label1.Size = New System.Drawing.Size(127, 13)
        Me.Info_Label1.TabIndex = 25
        Me.Info_Label1.Text = "Info: If you close the app,"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 46)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(374, 97)
        Me.RichTextBox1.TabIndex = 24
        Me.RichTextBox1.Text = ""
        '
        'remindlabel1
        '
        Me.remindlabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.remindlabel1.AutoSize = True
        Me.remindlabel1.Location = New System.Drawing.Point(193, 146)
        Me.remindlabel1.Name = "remindlabel1"
        Me.remindlabel1.Size = New System.Drawing.Size(74, 13)
        Me.remindlabel1.TabIndex = 23
        Me.remindlabel1.Text = "Remind me in:"
        '
        'SleepTimer
        '
        Me.SleepTimer.Interval = 1
        '
        'DownloadPatchNote
        '
        Me.DownloadPatchNote.BaseAddress = ""
        Me.DownloadPatchNote.CachePolicy = Nothing
        Me.DownloadPatchNote.Credentials = Nothing
        Me.DownloadPatchNote.Encoding = CType(resources.GetObject("DownloadPatchNote.Encoding"), System.Text.Encoding)
        Me.DownloadPatchNote.Headers = CType(resources.GetObject("DownloadPatchNote.Headers"), System.Net.WebHeaderCollection)
        Me.DownloadPatchNote.QueryString = CType(resources.GetObject("DownloadPatchNote.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.DownloadPatchNote.UseDefaultCredentials = False
        '
        'loadpatchnote
        '
        Me.loadpatchnote.Interval = 250
        '
        'CheckWindow
        '
        Me.CheckWindow.Interval = 250
        '
        'App_Update
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(405, 304)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Update_Picture)
        Me.Controls.Add(Me.Label_Update)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "App_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Software Update"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Update_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Update_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Update As System.Windows.Forms.Label
    Friend WithEvents UpdateInfo_Label As System.Windows.Forms.Label
    Friend WithEvents patch_note_label As System.Windows.Forms.Label
    Friend WithEvents SelectedTime As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents remindlabel1 As System.Windows.Forms.Label
    Friend WithEvents SleepTimer As System.Windows.Forms.Timer
    Friend WithEvents DownloadPatchNote As System.Net.WebClient
    Friend WithEvents loadpatchnote As System.Windows.Forms.Timer
    Friend WithEvents CheckWindow As System.Windows.Forms.Timer
    Friend WithEvents Info_Label1 As System.Windows.Forms.Label
    Friend WithEvents Info_Label2 As System.Windows.Forms.Label
    Friend WithEvents Info_Label3 As System.Windows.Forms.Label

End Class
