<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings_Dialog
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings_Dialog))
        Me.BelsadexServer_Settings = New System.Windows.Forms.Label()
        Me.SelectServer_Settings = New System.Windows.Forms.ComboBox()
        Me.OSLabel_Settings = New System.Windows.Forms.Label()
        Me.OSName_Settings = New System.Windows.Forms.Label()
        Me.Label_Settings = New System.Windows.Forms.Label()
        Me.Option_Settings = New System.Windows.Forms.Button()
        Me.CLI_Settings = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Language = New System.Windows.Forms.TabPage()
        Me.Legal_Yandex = New System.Windows.Forms.Label()
        Me.YandexTranslateLogo = New System.Windows.Forms.PictureBox()
        Me.Yandex_Info1 = New System.Windows.Forms.Label()
        Me.Star = New System.Windows.Forms.Label()
        Me.Yandex_Info2 = New System.Windows.Forms.Label()
        Me.RU_Picture = New System.Windows.Forms.PictureBox()
        Me.Language_RU = New System.Windows.Forms.RadioButton()
        Me.FR_Picture = New System.Windows.Forms.PictureBox()
        Me.Language_FR = New System.Windows.Forms.RadioButton()
        Me.UK_Picture = New System.Windows.Forms.PictureBox()
        Me.Language_EN = New System.Windows.Forms.RadioButton()
        Me.Update_Page = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.remindme_box = New System.Windows.Forms.CheckBox()
        Me.About = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Copyright_Bottom = New System.Windows.Forms.Label()
        Me.Belsadex_Button = New System.Windows.Forms.Button()
        Me.Version = New System.Windows.Forms.Label()
        Me.About_Title = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Warning_Label1 = New System.Windows.Forms.Label()
        Me.Warning_Label2 = New System.Windows.Forms.Label()
        Me.LicenseDownloader = New System.Net.WebClient()
        Me.LicenseReader = New System.Windows.Forms.Timer(Me.components)
        Me.ControlPanel_Picture = New System.Windows.Forms.PictureBox()
        Me.Slider = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Language.SuspendLayout()
        CType(Me.YandexTranslateLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RU_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FR_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UK_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Update_Page.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.About.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlPanel_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BelsadexServer_Settings
        '
        Me.BelsadexServer_Settings.AutoSize = True
        Me.BelsadexServer_Settings.Location = New System.Drawing.Point(6, 91)
        Me.BelsadexServer_Settings.Name = "BelsadexServer_Settings"
        Me.BelsadexServer_Settings.Size = New System.Drawing.Size(91, 13)
        Me.BelsadexServer_Settings.TabIndex = 1
        Me.BelsadexServer_Settings.Text = "Belsadex server :"
        '
        'SelectServer_Settings
        '
        Me.SelectServer_Settings.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectServer_Settings.FormattingEnabled = True
        Me.SelectServer_Settings.Items.AddRange(New Object() {"http://appserver.example/", "https://appserver.example/"})
        Me.SelectServer_Settings.Location = New System.Drawing.Point(108, 86)
        Me.SelectServer_Settings.Name = "SelectServer_Settings"
        Me.SelectServer_Settings.Size = New System.Drawing.Size(211, 21)
        Me.SelectServer_Settings.TabIndex = 2
        '
        'OSLabel_Settings
        '
        Me.OSLabel_Settings.AutoSize = True
        Me.OSLabel_Settings.Location = New System.Drawing.Point(6, 115)
        Me.OSLabel_Settings.Name = "OSLabel_Settings"
        Me.OSLabel_Settings.Size = New System.Drawing.Size(96, 13)
        Me.OSLabel_Settings.TabIndex = 3
        Me.OSLabel_Settings.Text = "Operating System :"
        '
        'OSName_Settings
        '
        Me.OSName_Settings.AutoSize = True
        Me.OSName_Settings.Location = New System.Drawing.Point(127, 115)
        Me.OSName_Settings.Name = "OSName_Settings"
        Me.OSName_Settings.Size = New System.Drawing.Size(51, 13)
        Me.OSName_Settings.TabIndex = 4
        Me.OSName_Settings.Text = "Windows"
        '
        'Label_Settings
        '
        Me.Label_Settings.AutoSize = True
        Me.Label_Settings.BackColor = System.Drawing.Color.Transparent
        Me.Label_Settings.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Settings.ForeColor = System.Drawing.Color.White
        Me.Label_Settings.Location = New System.Drawing.Point(72, 9)
        Me.Label_Settings.Name = "Label_Settings"
        Me.Label_Settings.Size = New System.Drawing.Size(126, 32)
        Me.Label_Settings.TabIndex = 8
        Me.Label_Settings.Text = "Settings"
        '
        'Option_Settings
        '
        Me.Option_Settings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Option_Settings.BackColor = System.Drawing.Color.Transparent
        Me.Option_Settings.Location = New System.Drawing.Point(245, 3)
        Me.Option_Settings.Name = "Option_Settings"
        Me.Option_Settings.Size = New System.Drawing.Size(89, 23)
        Me.Option_Settings.TabIndex = 9
        Me.Option_Settings.Text = "Options >>"
        Me.Option_Settings.UseVisualStyleBackColor = False
        '
        'CLI_Settings
        '
        Me.CLI_Settings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLI_Settings.BackColor = System.Drawing.Color.Transparent
        Me.CLI_Settings.Location = New System.Drawing.Point(161, 3)
        Me.CLI_Settings.Name = "CLI_Settings"
        Me.CLI_Settings.Size = New System.Drawing.Size(78, 23)
        Me.CLI_Settings.TabIndex = 10
        Me.CLI_Settings.Text = "CLI"
        Me.CLI_Settings.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(83, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(72, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.BackColor = System.Drawing.Color.Transparent
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(74, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Controls.Add(Me.Option_Settings)
        Me.Panel1.Controls.Add(Me.CLI_Settings)
        Me.Panel1.Controls.Add(Me.Cancel_Button)
        Me.Panel1.Location = New System.Drawing.Point(65, 407)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(338, 29)
        Me.Panel1.TabIndex = 11
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Language)
        Me.TabControl1.Controls.Add(Me.Update_Page)
        Me.TabControl1.Controls.Add(Me.About)
        Me.TabControl1.Location = New System.Drawing.Point(5, 81)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(394, 323)
        Me.TabControl1.TabIndex = 12
        Me.TabControl1.Visible = False
        '
        'Language
        '
        Me.Language.Controls.Add(Me.Legal_Yandex)
        Me.Language.Controls.Add(Me.YandexTranslateLogo)
        Me.Language.Controls.Add(Me.Yandex_Info1)
        Me.Language.Controls.Add(Me.Star)
        Me.Language.Controls.Add(Me.Yandex_Info2)
        Me.Language.Controls.Add(Me.RU_Picture)
        Me.Language.Controls.Add(Me.Language_RU)
        Me.Language.Controls.Add(Me.FR_Picture)
        Me.Language.Controls.Add(Me.Language_FR)
        Me.Language.Controls.Add(Me.UK_Picture)
        Me.Language.Controls.Add(Me.Language_EN)
        Me.Language.Location = New System.Drawing.Point(4, 22)
        Me.Language.Name = "Language"
        Me.Language.Padding = New System.Windows.Forms.Padding(3)
        Me.Language.Size = New System.Drawing.Size(386, 297)
        Me.Language.TabIndex = 2
        Me.Language.Text = "Language"
        Me.Language.UseVisualStyleBackColor = True
        '
        'Legal_Yandex
        '
        Me.Legal_Yandex.AutoSize = True
        Me.Legal_Yandex.Location = New System.Drawing.Point(3, 281)
        Me.Legal_Yandex.Name = "Legal_Yandex"
        Me.Legal_Yandex.Size = New System.Drawing.Size(158, 13)
        Me.Legal_Yandex.TabIndex = 10
        Me.Legal_Yandex.Text = "*Логотип Яндекс Переводчик"
        '
        'YandexTranslateLogo
        '
        Me.YandexTranslateLogo.Image = My.Resources.Resources.YandexTranslate
        Me.YandexTranslateLogo.Location = New System.Drawing.Point(76, 186)
        Me.YandexTranslateLogo.Name = "YandexTranslateLogo"
        Me.YandexTranslateLogo.Size = New System.Drawing.Size(24, 24)
        Me.YandexTranslateLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.YandexTranslateLogo.TabIndex = 6
        Me.YandexTranslateLogo.TabStop = False
        '
        'Yandex_Info1
        '
        Me.Yandex_Info1.AutoSize = True
        Me.Yandex_Info1.Location = New System.Drawing.Point(106, 186)
        Me.Yandex_Info1.Name = "Yandex_Info1"
        Me.Yandex_Info1.Size = New System.Drawing.Size(282, 13)
        Me.Yandex_Info1.TabIndex = 7
        Me.Yandex_Info1.Text = "Мы использовали Яндекс Переводчик для некоторых"
        '
        'Star
        '
        Me.Star.AutoSize = True
        Me.Star.Location = New System.Drawing.Point(97, 185)
        Me.Star.Name = "Star"
        Me.Star.Size = New System.Drawing.Size(11, 13)
        Me.Star.TabIndex = 9
        Me.Star.Text = "*"
        '
        'Yandex_Info2
        '
        Me.Yandex_Info2.AutoSize = True
        Me.Yandex_Info2.Location = New System.Drawing.Point(106, 197)
        Me.Yandex_Info2.Name = "Yandex_Info2"
        Me.Yandex_Info2.Size = New System.Drawing.Size(137, 13)
        Me.Yandex_Info2.TabIndex = 8
        Me.Yandex_Info2.Text = "частей этого приложения"
        '
        'RU_Picture
        '
        Me.RU_Picture.Image = My.Resources.Resources.RU
        Me.RU_Picture.Location = New System.Drawing.Point(6, 146)
        Me.RU_Picture.Name = "RU_Picture"
        Me.RU_Picture.Size = New System.Drawing.Size(64, 64)
        Me.RU_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RU_Picture.TabIndex = 5
        Me.RU_Picture.TabStop = False
        '
        'Language_RU
        '
        Me.Language_RU.AutoSize = True
        Me.Language_RU.Location = New System.Drawing.Point(76, 163)
        Me.Language_RU.Name = "Language_RU"
        Me.Language_RU.Size = New System.Drawing.Size(67, 17)
        Me.Language_RU.TabIndex = 4
        Me.Language_RU.Text = "Русский"
        Me.Language_RU.UseVisualStyleBackColor = True
        '
        'FR_Picture
        '
        Me.FR_Picture.Image = My.Resources.Resources.FR
        Me.FR_Picture.Location = New System.Drawing.Point(6, 76)
        Me.FR_Picture.Name = "FR_Picture"
        Me.FR_Picture.Size = New System.Drawing.Size(64, 64)
        Me.FR_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FR_Picture.TabIndex = 3
        Me.FR_Picture.TabStop = False
        '
        'Language_FR
        '
        Me.Language_FR.AutoSize = True
        Me.Language_FR.Location = New System.Drawing.Point(76, 101)
        Me.Language_FR.Name = "Language_FR"
        Me.Language_FR.Size = New System.Drawing.Size(65, 17)
        Me.Language_FR.TabIndex = 2
        Me.Language_FR.Text = "Français"
        Me.Language_FR.UseVisualStyleBackColor = True
        '
        'UK_Picture
        '
        Me.UK_Picture.Image = My.Resources.Resources.UK
        Me.UK_Picture.Location = New System.Drawing.Point(6, 6)
        Me.UK_Picture.Name = "UK_Picture"
        Me.UK_Picture.Size = New System.Drawing.Size(64, 64)
        Me.UK_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UK_Picture.TabIndex = 1
        Me.UK_Picture.TabStop = False
        '
        'Language_EN
        '
        Me.Language_EN.AutoSize = True
        Me.Language_EN.Checked = True
        Me.Language_EN.Location = New System.Drawing.Point(76, 30)
        Me.Language_EN.Name = "Language_EN"
        Me.Language_EN.Size = New System.Drawing.Size(59, 17)
        Me.Language_EN.TabIndex = 0
        Me.Language_EN.TabStop = True
        Me.Language_EN.Text = "English"
        Me.Language_EN.UseVisualStyleBackColor = True
        '
        'Update_Page
        '
        Me.Update_Page.Controls.Add(Me.PictureBox1)
        Me.Update_Page.Controls.Add(Me.remindme_box)
        Me.Update_Page.Location = New System.Drawing.Point(4, 22)
        Me.Update_Page.Name = "Update_Page"
        Me.Update_Page.Padding = New System.Windows.Forms.Padding(3)
        Me.Update_Page.Size = New System.Drawing.Size(386, 297)
        Me.Update_Page.TabIndex = 4
        Me.Update_Page.Text = "Update"
        Me.Update_Page.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.green_shield1
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'remindme_box
        '
        Me.remindme_box.AutoSize = True
        Me.remindme_box.Location = New System.Drawing.Point(81, 26)
        Me.remindme_box.Name = "remindme_box"
        Me.remindme_box.Size = New System.Drawing.Size(214, 17)
        Me.remindme_box.TabIndex = 20
        Me.remindme_box.Text = "Remind me when an update is available"
        Me.remindme_box.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.About.Controls.Add(Me.RichTextBox1)
        Me.About.Controls.Add(Me.Copyright_Bottom)
        Me.About.Controls.Add(Me.Belsadex_Button)
        Me.About.Controls.Add(Me.Version)
        Me.About.Controls.Add(Me.About_Title)
        Me.About.Controls.Add(Me.PictureBox4)
        Me.About.Location = New System.Drawing.Point(4, 22)
        Me.About.Name = "About"
        Me.About.Padding = New System.Windows.Forms.Padding(3)
        Me.About.Size = New System.Drawing.Size(386, 297)
        Me.About.TabIndex = 3
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 104)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(374, 187)
        Me.RichTextBox1.TabIndex = 16
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Copyright_Bottom
        '
        Me.Copyright_Bottom.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Copyright_Bottom.AutoSize = True
        Me.Copyright_Bottom.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright_Bottom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Copyright_Bottom.Location = New System.Drawing.Point(140, 489)
        Me.Copyright_Bottom.Name = "Copyright_Bottom"
        Me.Copyright_Bottom.Size = New System.Drawing.Size(106, 16)
        Me.Copyright_Bottom.TabIndex = 14
        Me.Copyright_Bottom.Text = "© Belsadex - 2021"
        '
        'Belsadex_Button
        '
        Me.Belsadex_Button.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Belsadex_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Belsadex_Button.Location = New System.Drawing.Point(156, 463)
        Me.Belsadex_Button.Name = "Belsadex_Button"
        Me.Belsadex_Button.Size = New System.Drawing.Size(75, 23)
        Me.Belsadex_Button.TabIndex = 13
        Me.Belsadex_Button.Text = "appsite.example"
        Me.Belsadex_Button.UseVisualStyleBackColor = True
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Version.AutoSize = True
        Me.Version.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Version.Location = New System.Drawing.Point(161, 89)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(49, 16)
        Me.Version.TabIndex = 10
        Me.Version.Text = "Version "
        '
        'About_Title
        '
        Me.About_Title.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.About_Title.AutoSize = True
        Me.About_Title.Font = New System.Drawing.Font("Trebuchet MS", 12.75!, System.Drawing.FontStyle.Bold)
        Me.About_Title.Location = New System.Drawing.Point(122, 69)
        Me.About_Title.Name = "About_Title"
        Me.About_Title.Size = New System.Drawing.Size(143, 23)
        Me.About_Title.TabIndex = 9
        Me.About_Title.Text = "GalleRix"
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox4.Image = My.Resources.Resources.icon
        Me.PictureBox4.Location = New System.Drawing.Point(161, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'Warning_Label1
        '
        Me.Warning_Label1.AutoSize = True
        Me.Warning_Label1.Location = New System.Drawing.Point(6, 138)
        Me.Warning_Label1.Name = "Warning_Label1"
        Me.Warning_Label1.Size = New System.Drawing.Size(267, 13)
        Me.Warning_Label1.TabIndex = 13
        Me.Warning_Label1.Text = "Changing the server can makes the software unusable."
        '
        'Warning_Label2
        '
        Me.Warning_Label2.AutoSize = True
        Me.Warning_Label2.Location = New System.Drawing.Point(6, 151)
        Me.Warning_Label2.Name = "Warning_Label2"
        Me.Warning_Label2.Size = New System.Drawing.Size(201, 13)
        Me.Warning_Label2.TabIndex = 14
        Me.Warning_Label2.Text = "Be aware when you change this settings."
        '
        'LicenseDownloader
        '
        Me.LicenseDownloader.BaseAddress = ""
        Me.LicenseDownloader.CachePolicy = Nothing
        Me.LicenseDownloader.Credentials = Nothing
        Me.LicenseDownloader.Encoding = CType(resources.GetObject("LicenseDownloader.Encoding"), System.Text.Encoding)
        Me.LicenseDownloader.Headers = CType(resources.GetObject("LicenseDownloader.Headers"), System.Net.WebHeaderCollection)
        Me.LicenseDownloader.QueryString = CType(resources.GetObject("LicenseDownloader.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.LicenseDownloader.UseDefaultCredentials = False
        '
        'LicenseReader
        '
        Me.LicenseReader.Interval = 1000
        '
        'ControlPanel_Picture
        '
        Me.ControlPanel_Picture.BackColor = System.Drawing.Color.Transparent
        Me.ControlPanel_Picture.Image = My.Resources.Resources.Settings
        Me.ControlPanel_Picture.Location = New System.Drawing.Point(8, 2)
        Me.ControlPanel_Picture.Name = "ControlPanel_Picture"
        Me.ControlPanel_Picture.Size = New System.Drawing.Size(64, 64)
        Me.ControlPanel_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ControlPanel_Picture.TabIndex = 15
        Me.ControlPanel_Picture.TabStop = False
        '
        'Slider
        '
        Me.Slider.Interval = 1
        '
        'Settings_Dialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.CBD
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(405, 439)
        Me.Controls.Add(Me.ControlPanel_Picture)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label_Settings)
        Me.Controls.Add(Me.OSName_Settings)
        Me.Controls.Add(Me.OSLabel_Settings)
        Me.Controls.Add(Me.SelectServer_Settings)
        Me.Controls.Add(Me.BelsadexServer_Settings)
        Me.Controls.Add(Me.Warning_Label1)
        Me.Controls.Add(Me.Warning_Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Settings_Dialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Language.ResumeLayout(False)
        Me.Language.PerformLayout()
        CType(Me.YandexTranslateLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RU_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FR_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UK_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Update_Page.ResumeLayout(False)
        Me.Update_Page.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlPanel_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BelsadexServer_Settings As System.Windows.Forms.Label
    Friend WithEvents SelectServer_Settings As System.Windows.Forms.ComboBox
    Friend WithEvents OSLabel_Settings As System.Windows.Forms.Label
    Friend WithEvents OSName_Settings As System.Windows.Forms.Label
    Friend WithEvents Label_Settings As System.Windows.Forms.Label
    Friend WithEvents Option_Settings As System.Windows.Forms.Button
    Friend WithEvents CLI_Settings As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Language As System.Windows.Forms.TabPage
    Friend WithEvents UK_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Language_EN As System.Windows.Forms.RadioButton
    Friend WithEvents FR_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Language_FR As System.Windows.Forms.RadioButton
    Friend WithEvents Warning_Label1 As System.Windows.Forms.Label
    Friend WithEvents Warning_Label2 As System.Windows.Forms.Label
    Friend WithEvents RU_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents Language_RU As System.Windows.Forms.RadioButton
    Friend WithEvents ControlPanel_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents About As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Copyright_Bottom As System.Windows.Forms.Label
    Friend WithEvents Belsadex_Button As System.Windows.Forms.Button
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents About_Title As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LicenseDownloader As System.Net.WebClient
    Friend WithEvents LicenseReader As System.Windows.Forms.Timer
    Friend WithEvents Update_Page As System.Windows.Forms.TabPage
    Friend WithEvents remindme_box As System.Windows.Forms.CheckBox
    Friend WithEvents YandexTranslateLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Yandex_Info1 As System.Windows.Forms.Label
    Friend WithEvents Yandex_Info2 As System.Windows.Forms.Label
    Friend WithEvents Legal_Yandex As System.Windows.Forms.Label
    Friend WithEvents Star As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Slider As System.Windows.Forms.Timer

End Class
