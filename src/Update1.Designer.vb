<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Update1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Update1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Url_Download = New System.Windows.Forms.Label
        Me.Cancel_ListUpdate = New System.Windows.Forms.Button
        Me.Next_ListUpdate = New System.Windows.Forms.Button
        Me.Label1_ListUpdate = New System.Windows.Forms.Label
        Me.ListBox_ListUpdate = New System.Windows.Forms.ListBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button_Bypass_Download = New System.Windows.Forms.Button
        Me.Download_PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Status_Download = New System.Windows.Forms.Label
        Me.StatusName_Download = New System.Windows.Forms.Label
        Me.ProgressBar_Download = New System.Windows.Forms.ProgressBar
        Me.Cancel_Download = New System.Windows.Forms.Button
        Me.Label_DownloadUpdate = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Command_Install = New System.Windows.Forms.Label
        Me.ListBox_Install = New System.Windows.Forms.ListBox
        Me.Bypass_Install = New System.Windows.Forms.Button
        Me.Install_Button = New System.Windows.Forms.Button
        Me.CuteLoadIcon_Install = New System.Windows.Forms.PictureBox
        Me.Status_Install = New System.Windows.Forms.Label
        Me.StatusName_Install = New System.Windows.Forms.Label
        Me.ProgressBar_Install = New System.Windows.Forms.ProgressBar
        Me.Cancel_Install = New System.Windows.Forms.Button
        Me.Label_Install = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Reboot_Later_End = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.LabelEnd_SubTitle = New System.Windows.Forms.Label
        Me.Reboot_End = New System.Windows.Forms.Button
        Me.LabelEnd_Title = New System.Windows.Forms.Label
        Me.Update_Label = New System.Windows.Forms.Label
        Me.ToolBar = New System.Windows.Forms.PictureBox
        Me.Checker_Download = New System.Windows.Forms.Timer(Me.components)
        Me.Bypass_Download = New System.Windows.Forms.Timer(Me.components)
        Me.WebClient_Download = New System.Net.WebClient
        Me.Checker_Installer = New System.Windows.Forms.Timer(Me.components)
        Me.Bypass_Installer = New System.Windows.Forms.Timer(Me.components)
        Me.WebClient_List = New System.Net.WebClient
        Me.UnZip = New System.Diagnostics.Process
        Me.Install_Update = New System.Diagnostics.Process
        Me.Check_progresbar = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Download_PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.CuteLoadIcon_Install, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(-5, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(802, 338)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.CadetBlue
        Me.TabPage1.BackgroundImage = My.Resources.Resources.gradient
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.Url_Download)
        Me.TabPage1.Controls.Add(Me.Cancel_ListUpdate)
        Me.TabPage1.Controls.Add(Me.Next_ListUpdate)
        Me.TabPage1.Controls.Add(Me.Label1_ListUpdate)
        Me.TabPage1.Controls.Add(Me.ListBox_ListUpdate)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(794, 312)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Url_Download
        '
        Me.Url_Download.AutoSize = True
        Me.Url_Download.BackColor = System.Drawing.Color.Transparent
        Me.Url_Download.Location = New System.Drawing.Point(3, 263)
        Me.Url_Download.Name = "Url_Download"
        Me.Url_Download.Size = New System.Drawing.Size(39, 13)
        Me.Url_Download.TabIndex = 13
        Me.Url_Download.Text = "Label1"
        Me.Url_Download.Visible = False
        '
        'Cancel_ListUpdate
        '
        Me.Cancel_ListUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_ListUpdate.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_ListUpdate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Cancel_ListUpdate.Location = New System.Drawing.Point(626, 283)
        Me.Cancel_ListUpdate.Name = "Cancel_ListUpdate"
        Me.Cancel_ListUpdate.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_ListUpdate.TabIndex = 12
        Me.Cancel_ListUpdate.Text = "Annuler"
        Me.Cancel_ListUpdate.UseVisualStyleBackColor = False
        '
        'Next_ListUpdate
        '
        Me.Next_ListUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Next_ListUpdate.BackColor = System.Drawing.Color.Transparent
        Me.Next_ListUpdate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Next_ListUpdate.Location = New System.Drawing.Point(707, 283)
        Me.Next_ListUpdate.Name = "Next_ListUpdate"
        Me.Next_ListUpdate.Size = New System.Drawing.Size(75, 23)
        Me.Next_ListUpdate.TabIndex = 11
        Me.Next_ListUpdate.Text = "Suivant ->"
        Me.Next_ListUpdate.UseVisualStyleBackColor = False
        '
        'Label1_ListUpdate
        '
        Me.Label1_ListUpdate.AutoSize = True
        Me.Label1_ListUpdate.BackColor = System.Drawing.Color.Transparent
        Me.Label1_ListUpdate.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_ListUpdate.ForeColor = System.Drawing.Color.White
        Me.Label1_ListUpdate.Location = New System.Drawing.Point(9, 15)
        Me.Label1_ListUpdate.Name = "Label1_ListUpdate"
        Me.Label1_ListUpdate.Size = New System.Drawing.Size(457, 32)
        Me.Label1_ListUpdate.TabIndex = 10
        Me.Label1_ListUpdate.Text = "Liste des mise à jour disponibles"
        '
        'ListBox_ListUpdate
        '
        Me.ListBox_ListUpdate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_ListUpdate.BackColor = System.Drawing.Color.SteelBlue
        Me.ListBox_ListUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox_ListUpdate.ForeColor = System.Drawing.Color.White
        Me.ListBox_ListUpdate.FormattingEnabled = True
        Me.ListBox_ListUpdate.Location = New System.Drawing.Point(0, 63)
        Me.ListBox_ListUpdate.Name = "ListBox_ListUpdate"
        Me.ListBox_ListUpdate.Size = New System.Drawing.Size(794, 197)
        Me.ListBox_ListUpdate.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.CadetBlue
        Me.TabPage2.BackgroundImage = My.Resources.Resources.vista_background
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Button_Bypass_Download)
        Me.TabPage2.Controls.Add(Me.Download_PictureBox1)
        Me.TabPage2.Controls.Add(Me.Status_Download)
        Me.TabPage2.Controls.Add(Me.StatusName_Download)
        Me.TabPage2.Controls.Add(Me.ProgressBar_Download)
        Me.TabPage2.Controls.Add(Me.Cancel_Download)
        Me.TabPage2.Controls.Add(Me.Label_DownloadUpdate)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(794, 312)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'Button_Bypass_Download
        '
        Me.Button_Bypass_Download.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Bypass_Download.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_Download.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button_Bypass_Download.Location = New System.Drawing.Point(6, 283)
        Me.Button_Bypass_Download.Name = "Button_Bypass_Download"
        Me.Button_Bypass_Download.Size = New System.Drawing.Size(108, 23)
        Me.Button_Bypass_Download.TabIndex = 21
        Me.Button_Bypass_Download.Text = "Bypass Download"
        Me.Button_Bypass_Download.UseVisualStyleBackColor = False
        '
        'Download_PictureBox1
        '
        Me.Download_PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Download_PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Download_PictureBox1.Image = My.Resources.Resources.Loading_Thing
        Me.Download_PictureBox1.Location = New System.Drawing.Point(362, 124)
        Me.Download_PictureBox1.Name = "Download_PictureBox1"
        Me.Download_PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.Download_PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Download_PictureBox1.TabIndex = 20
        Me.Download_PictureBox1.TabStop = False
        '
        'Status_Download
        '
        Me.Status_Download.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Status_Download.AutoSize = True
        Me.Status_Download.BackColor = System.Drawing.Color.Transparent
        Me.Status_Download.ForeColor = System.Drawing.Color.White
        Me.Status_Download.Location = New System.Drawing.Point(46, 233)
        Me.Status_Download.Name = "Status_Download"
        Me.Status_Download.Size = New System.Drawing.Size(16, 13)
        Me.Status_Download.TabIndex = 19
        Me.Status_Download.Text = "..."
        '
        'StatusName_Download
        '
        Me.StatusName_Download.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StatusName_Download.AutoSize = True
        Me.StatusName_Download.BackColor = System.Drawing.Color.Transparent
        Me.StatusName_Download.ForeColor = System.Drawing.Color.White
        Me.StatusName_Download.Location = New System.Drawing.Point(6, 233)
        Me.StatusName_Download.Name = "StatusName_Download"
        Me.StatusName_Download.Size = New System.Drawing.Size(43, 13)
        Me.StatusName_Download.TabIndex = 18
        Me.StatusName_Download.Text = "Status :"
        '
        'ProgressBar_Download
        '
        Me.ProgressBar_Download.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar_Download.BackColor = System.Drawing.Color.DarkCyan
        Me.ProgressBar_Download.Location = New System.Drawing.Point(0, 249)
        Me.ProgressBar_Download.Name = "ProgressBar_Download"
        Me.ProgressBar_Download.Size = New System.Drawing.Size(794, 28)
        Me.ProgressBar_Download.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Download.TabIndex = 17
        '
        'Cancel_Download
        '
        Me.Cancel_Download.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Download.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Download.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Cancel_Download.Location = New System.Drawing.Point(707, 283)
        Me.Cancel_Download.Name = "Cancel_Download"
        Me.Cancel_Download.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Download.TabIndex = 16
        Me.Cancel_Download.Text = "Annuler"
        Me.Cancel_Download.UseVisualStyleBackColor = False
        '
        'Label_DownloadUpdate
        '
        Me.Label_DownloadUpdate.AutoSize = True
        Me.Label_DownloadUpdate.BackColor = System.Drawing.Color.Transparent
        Me.Label_DownloadUpdate.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DownloadUpdate.ForeColor = System.Drawing.Color.White
        Me.Label_DownloadUpdate.Location = New System.Drawing.Point(9, 15)
        Me.Label_DownloadUpdate.Name = "Label_DownloadUpdate"
        Me.Label_DownloadUpdate.Size = New System.Drawing.Size(497, 32)
        Me.Label_DownloadUpdate.TabIndex = 14
        Me.Label_DownloadUpdate.Text = "Téléchargement des mises à jour..."
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage3.BackgroundImage = My.Resources.Resources.vista_background
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Command_Install)
        Me.TabPage3.Controls.Add(Me.ListBox_Install)
        Me.TabPage3.Controls.Add(Me.Bypass_Install)
        Me.TabPage3.Controls.Add(Me.Install_Button)
        Me.TabPage3.Controls.Add(Me.CuteLoadIcon_Install)
        Me.TabPage3.Controls.Add(Me.Status_Install)
        Me.TabPage3.Controls.Add(Me.StatusName_Install)
        Me.TabPage3.Controls.Add(Me.ProgressBar_Install)
        Me.TabPage3.Controls.Add(Me.Cancel_Install)
        Me.TabPage3.Controls.Add(Me.Label_Install)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(794, 312)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Command_Install
        '
        Me.Command_Install.AutoSize = True
        Me.Command_Install.Location = New System.Drawing.Point(74, 288)
        Me.Command_Install.Name = "Command_Install"
        Me.Command_Install.Size = New System.Drawing.Size(39, 13)
        Me.Command_Install.TabIndex = 11
        Me.Command_Install.Text = "Label1"
        '
        'ListBox_Install
        '
        Me.ListBox_Install.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Install.BackColor = System.Drawing.Color.DarkCyan
        Me.ListBox_Install.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox_Install.Enabled = False
        Me.ListBox_Install.ForeColor = System.Drawing.Color.White
        Me.ListBox_Install.FormattingEnabled = True
        Me.ListBox_Install.Items.AddRange(New Object() {"Décompression", "Néttoyage du dossier d'installation"})
        Me.ListBox_Install.Location = New System.Drawing.Point(0, 55)
        Me.ListBox_Install.Name = "ListBox_Install"
        Me.ListBox_Install.Size = New System.Drawing.Size(794, 171)
        Me.ListBox_Install.TabIndex = 30
        '
        'Bypass_Install
        '
        Me.Bypass_Install.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bypass_Install.BackColor = System.Drawing.Color.Transparent
        Me.Bypass_Install.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Bypass_Install.Location = New System.Drawing.Point(593, 283)
        Me.Bypass_Install.Name = "Bypass_Install"
        Me.Bypass_Install.Size = New System.Drawing.Size(108, 23)
        Me.Bypass_Install.TabIndex = 29
        Me.Bypass_Install.Text = "Bypass Install"
        Me.Bypass_Install.UseVisualStyleBackColor = False
        '
        'Install_Button
        '
        Me.Install_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Install_Button.BackColor = System.Drawing.Color.Transparent
        Me.Install_Button.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Install_Button.Location = New System.Drawing.Point(6, 283)
        Me.Install_Button.Name = "Install_Button"
        Me.Install_Button.Size = New System.Drawing.Size(62, 23)
        Me.Install_Button.TabIndex = 28
        Me.Install_Button.Text = "Installer"
        Me.Install_Button.UseVisualStyleBackColor = False
        '
        'CuteLoadIcon_Install
        '
        Me.CuteLoadIcon_Install.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CuteLoadIcon_Install.BackColor = System.Drawing.Color.Transparent
        Me.CuteLoadIcon_Install.Image = My.Resources.Resources.Loading_Thing
        Me.CuteLoadIcon_Install.Location = New System.Drawing.Point(6, 245)
        Me.CuteLoadIcon_Install.Name = "CuteLoadIcon_Install"
        Me.CuteLoadIcon_Install.Size = New System.Drawing.Size(32, 32)
        Me.CuteLoadIcon_Install.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CuteLoadIcon_Install.TabIndex = 27
        Me.CuteLoadIcon_Install.TabStop = False
        Me.CuteLoadIcon_Install.Visible = False
        '
        'Status_Install
        '
        Me.Status_Install.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Status_Install.AutoSize = True
        Me.Status_Install.BackColor = System.Drawing.Color.Transparent
        Me.Status_Install.ForeColor = System.Drawing.Color.White
        Me.Status_Install.Location = New System.Drawing.Point(52, 229)
        Me.Status_Install.Name = "Status_Install"
        Me.Status_Install.Size = New System.Drawing.Size(16, 13)
        Me.Status_Install.TabIndex = 26
        Me.Status_Install.Text = "..."
        '
        'StatusName_Install
        '
        Me.StatusName_Install.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StatusName_Install.AutoSize = True
        Me.StatusName_Install.BackColor = System.Drawing.Color.Transparent
        Me.StatusName_Install.ForeColor = System.Drawing.Color.White
        Me.StatusName_Install.Location = New System.Drawing.Point(3, 229)
        Me.StatusName_Install.Name = "StatusName_Install"
        Me.StatusName_Install.Size = New System.Drawing.Size(43, 13)
        Me.StatusName_Install.TabIndex = 25
        Me.StatusName_Install.Text = "Status :"
        '
        'ProgressBar_Install
        '
        Me.ProgressBar_Install.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar_Install.BackColor = System.Drawing.Color.DarkCyan
        Me.ProgressBar_Install.Location = New System.Drawing.Point(44, 245)
        Me.ProgressBar_Install.Name = "ProgressBar_Install"
        Me.ProgressBar_Install.Size = New System.Drawing.Size(750, 32)
        Me.ProgressBar_Install.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Install.TabIndex = 24
        '
        'Cancel_Install
        '
        Me.Cancel_Install.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Install.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Install.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Cancel_Install.Location = New System.Drawing.Point(707, 283)
        Me.Cancel_Install.Name = "Cancel_Install"
        Me.Cancel_Install.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Install.TabIndex = 23
        Me.Cancel_Install.Text = "Annuler"
        Me.Cancel_Install.UseVisualStyleBackColor = False
        '
        'Label_Install
        '
        Me.Label_Install.AutoSize = True
        Me.Label_Install.BackColor = System.Drawing.Color.Transparent
        Me.Label_Install.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Install.ForeColor = System.Drawing.Color.White
        Me.Label_Install.Location = New System.Drawing.Point(9, 15)
        Me.Label_Install.Name = "Label_Install"
        Me.Label_Install.Size = New System.Drawing.Size(429, 32)
        Me.Label_Install.TabIndex = 22
        Me.Label_Install.Text = "Installation des mises à jour..."
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = My.Resources.Resources.vista_background
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.Reboot_Later_End)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.LabelEnd_SubTitle)
        Me.TabPage4.Controls.Add(Me.Reboot_End)
        Me.TabPage4.Controls.Add(Me.LabelEnd_Title)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(794, 312)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Reboot_Later_End
        '
        Me.Reboot_Later_End.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Reboot_Later_End.BackColor = System.Drawing.Color.Transparent
        Me.Reboot_Later_End.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Reboot_Later_End.Location = New System.Drawing.Point(589, 283)
        Me.Reboot_Later_End.Name = "Reboot_Later_End"
        Me.Reboot_Later_End.Size = New System.Drawing.Size(111, 23)
        Me.Reboot_Later_End.TabIndex = 29
        Me.Reboot_Later_End.Text = "Redémarre plus tard"
        Me.Reboot_Later_End.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.warning_icon
        Me.PictureBox4.Location = New System.Drawing.Point(48, 66)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 28
        Me.PictureBox4.TabStop = False
        '
        'LabelEnd_SubTitle
        '
        Me.LabelEnd_SubTitle.AutoSize = True
        Me.LabelEnd_SubTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnd_SubTitle.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnd_SubTitle.ForeColor = System.Drawing.Color.White
        Me.LabelEnd_SubTitle.Location = New System.Drawing.Point(86, 66)
        Me.LabelEnd_SubTitle.Name = "LabelEnd_SubTitle"
        Me.LabelEnd_SubTitle.Size = New System.Drawing.Size(514, 32)
        Me.LabelEnd_SubTitle.TabIndex = 26
        Me.LabelEnd_SubTitle.Text = "Veuillez redémarrer votre ordinateur"
        '
        'Reboot_End
        '
        Me.Reboot_End.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Reboot_End.BackColor = System.Drawing.Color.Transparent
        Me.Reboot_End.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Reboot_End.Location = New System.Drawing.Point(706, 283)
        Me.Reboot_End.Name = "Reboot_End"
        Me.Reboot_End.Size = New System.Drawing.Size(75, 23)
        Me.Reboot_End.TabIndex = 25
        Me.Reboot_End.Text = "Redémarrer"
        Me.Reboot_End.UseVisualStyleBackColor = False
        '
        'LabelEnd_Title
        '
        Me.LabelEnd_Title.AutoSize = True
        Me.LabelEnd_Title.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnd_Title.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnd_Title.ForeColor = System.Drawing.Color.White
        Me.LabelEnd_Title.Location = New System.Drawing.Point(8, 15)
        Me.LabelEnd_Title.Name = "LabelEnd_Title"
        Me.LabelEnd_Title.Size = New System.Drawing.Size(280, 32)
        Me.LabelEnd_Title.TabIndex = 24
        Me.LabelEnd_Title.Text = "Installation terminé"
        '
        'Update_Label
        '
        Me.Update_Label.AutoSize = True
        Me.Update_Label.BackColor = System.Drawing.Color.Transparent
        Me.Update_Label.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update_Label.ForeColor = System.Drawing.Color.White
        Me.Update_Label.Location = New System.Drawing.Point(12, 9)
        Me.Update_Label.Name = "Update_Label"
        Me.Update_Label.Size = New System.Drawing.Size(165, 32)
        Me.Update_Label.TabIndex = 9
        Me.Update_Label.Text = "Mise à jour"
        '
        'ToolBar
        '
        Me.ToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar.Image = CType(resources.GetObject("ToolBar.Image"), System.Drawing.Image)
        Me.ToolBar.Location = New System.Drawing.Point(-23, 55)
        Me.ToolBar.Name = "ToolBar"
        Me.ToolBar.Size = New System.Drawing.Size(837, 25)
        Me.ToolBar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ToolBar.TabIndex = 10
        Me.ToolBar.TabStop = False
        '
        'Checker_Download
        '
        Me.Checker_Download.Enabled = True
        Me.Checker_Download.Interval = 1000
        '
        'Bypass_Download
        '
        Me.Bypass_Download.Interval = 500
        '
        'WebClient_Download
        '
        Me.WebClient_Download.BaseAddress = ""
        Me.WebClient_Download.CachePolicy = Nothing
        Me.WebClient_Download.Credentials = Nothing
        Me.WebClient_Download.Encoding = CType(resources.GetObject("WebClient_Download.Encoding"), System.Text.Encoding)
        Me.WebClient_Download.Headers = CType(resources.GetObject("WebClient_Download.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient_Download.QueryString = CType(resources.GetObject("WebClient_Download.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient_Download.UseDefaultCredentials = False
        '
        'Checker_Installer
        '
        Me.Checker_Installer.Interval = 500
        '
        'Bypass_Installer
        '
        Me.Bypass_Installer.Interval = 500
        '
        'WebClient_List
        '
        Me.WebClient_List.BaseAddress = ""
        Me.WebClient_List.CachePolicy = Nothing
        Me.WebClient_List.Credentials = Nothing
        Me.WebClient_List.Encoding = CType(resources.GetObject("WebClient_List.Encoding"), System.Text.Encoding)
        Me.WebClient_List.Headers = CType(resources.GetObject("WebClient_List.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient_List.QueryString = CType(resources.GetObject("WebClient_List.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient_List.UseDefaultCredentials = False
        '
        'UnZip
        '
        Me.UnZip.EnableRaisingEvents = True
        Me.UnZip.StartInfo.Arguments = "x update.7z"
        Me.UnZip.StartInfo.Domain = ""
        Me.UnZip.StartInfo.FileName = "7za\7za.exe"
        Me.UnZip.StartInfo.LoadUserProfile = False
        Me.UnZip.StartInfo.Password = Nothing
        Me.UnZip.StartInfo.StandardErrorEncoding = Nothing
        Me.UnZip.StartInfo.StandardOutputEncoding = Nothing
        Me.UnZip.StartInfo.UserName = ""
        Me.UnZip.SynchronizingObject = Me
        '
        'Install_Update
        '
        Me.Install_Update.EnableRaisingEvents = True
        Me.Install_Update.StartInfo.CreateNoWindow = True
        Me.Install_Update.StartInfo.Domain = ""
        Me.Install_Update.StartInfo.ErrorDialog = True
        Me.Install_Update.StartInfo.LoadUserProfile = False
        Me.Install_Update.StartInfo.Password = Nothing
        Me.Install_Update.StartInfo.StandardErrorEncoding = Nothing
        Me.Install_Update.StartInfo.StandardOutputEncoding = Nothing
        Me.Install_Update.StartInfo.UserName = ""
        Me.Install_Update.SynchronizingObject = Me
        '
        'Check_progresbar
        '
        Me.Check_progresbar.Enabled = True
        Me.Check_progresbar.Interval = 1000
        '
        'Update1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.BackgroundImage = My.Resources.Resources.gradient
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(792, 395)
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.Update_Label)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Update1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Download_PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.CuteLoadIcon_Install, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Update_Label As System.Windows.Forms.Label
    Friend WithEvents ToolBar As System.Windows.Forms.PictureBox
    Friend WithEvents Label1_ListUpdate As System.Windows.Forms.Label
    Friend WithEvents ListBox_ListUpdate As System.Windows.Forms.ListBox
    Friend WithEvents Cancel_ListUpdate As System.Windows.Forms.Button
    Friend WithEvents Next_ListUpdate As System.Windows.Forms.Button
    Friend WithEvents Cancel_Download As System.Windows.Forms.Button
    Friend WithEvents Label_DownloadUpdate As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Download As System.Windows.Forms.ProgressBar
    Friend WithEvents Checker_Download As System.Windows.Forms.Timer
    Friend WithEvents Status_Download As System.Windows.Forms.Label
    Friend WithEvents StatusName_Download As System.Windows.Forms.Label
    Friend WithEvents Bypass_Download As System.Windows.Forms.Timer
    Friend WithEvents Button_Bypass_Download As System.Windows.Forms.Button
    Friend WithEvents Download_PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WebClient_Download As System.Net.WebClient
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Bypass_Install As System.Windows.Forms.Button
    Friend WithEvents Install_Button As System.Windows.Forms.Button
    Friend WithEvents CuteLoadIcon_Install As System.Windows.Forms.PictureBox
    Friend WithEvents Status_Install As System.Windows.Forms.Label
    Friend WithEvents StatusName_Install As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Install As System.Windows.Forms.ProgressBar
    Friend WithEvents Cancel_Install As System.Windows.Forms.Button
    Friend WithEvents Label_Install As System.Windows.Forms.Label
    Friend WithEvents ListBox_Install As System.Windows.Forms.ListBox
    Friend WithEvents Checker_Installer As System.Windows.Forms.Timer
    Friend WithEvents Bypass_Installer As System.Windows.Forms.Timer
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Reboot_End As System.Windows.Forms.Button
    Friend WithEvents LabelEnd_Title As System.Windows.Forms.Label
    Friend WithEvents LabelEnd_SubTitle As System.Windows.Forms.Label
    Friend WithEvents Reboot_Later_End As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents WebClient_List As System.Net.WebClient
    Friend WithEvents Url_Download As System.Windows.Forms.Label
    Friend WithEvents UnZip As System.Diagnostics.Process
    Friend WithEvents Install_Update As System.Diagnostics.Process
    Friend WithEvents Command_Install As System.Windows.Forms.Label
    Friend WithEvents Check_progresbar As System.Windows.Forms.Timer
End Class
