Partial Class Home_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home_Form))
        Me.SettingsButton_HF = New System.Windows.Forms.Button
        Me.HomeButton_HF = New System.Windows.Forms.Button
        Me.AppsButton_HF = New System.Windows.Forms.Button
        Me.UpdateButton_HF = New System.Windows.Forms.Button
        Me.Logo_HF = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.CLI_Toolbar_HF = New System.Windows.Forms.PictureBox
        Me.UpdateApp = New System.Net.WebClient
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.HF_TabControl = New System.Windows.Forms.TabControl
        Me.Home_Page = New System.Windows.Forms.TabPage
        Me.Bottom_1 = New System.Windows.Forms.Label
        Me.Download_O_2 = New System.Windows.Forms.Button
        Me.Download_O_3 = New System.Windows.Forms.Button
        Me.Download_O_4 = New System.Windows.Forms.Button
        Me.Download_O_1 = New System.Windows.Forms.Button
        Me.Download_E_4 = New System.Windows.Forms.Button
        Me.Download_E_5 = New System.Windows.Forms.Button
        Me.Download_E_6 = New System.Windows.Forms.Button
        Me.Download_E_3 = New System.Windows.Forms.Button
        Me.Download_E_2 = New System.Windows.Forms.Button
        Me.Download_E_1 = New System.Windows.Forms.Button
        Me.Download_R_6 = New System.Windows.Forms.Button
        Me.Download_R_5 = New System.Windows.Forms.Button
        Me.Download_R_4 = New System.Windows.Forms.Button
        Me.Download_R_3 = New System.Windows.Forms.Button
        Me.Download_R_2 = New System.Windows.Forms.Button
        Me.Download_R_1 = New System.Windows.Forms.Button
        Me.Title_E_6 = New System.Windows.Forms.Label
        Me.Box_Title_E_6 = New System.Windows.Forms.PictureBox
        Me.Title_E_5 = New System.Windows.Forms.Label
        Me.Box_Title_E_5 = New System.Windows.Forms.PictureBox
        Me.Title_E_4 = New System.Windows.Forms.Label
        Me.Box_Title_E_4 = New System.Windows.Forms.PictureBox
        Me.Title_E_3 = New System.Windows.Forms.Label
        Me.Box_Title_E_3 = New System.Windows.Forms.PictureBox
        Me.Title_E_2 = New System.Windows.Forms.Label
        Me.Box_Title_E_2 = New System.Windows.Forms.PictureBox
        Me.Title_E_1 = New System.Windows.Forms.Label
        Me.Box_Title_E_1 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Title_R_6 = New System.Windows.Forms.Label
        Me.Box_Title_R_6 = New System.Windows.Forms.PictureBox
        Me.Title_R_5 = New System.Windows.Forms.Label
        Me.Box_Title_R_5 = New System.Windows.Forms.PictureBox
        Me.Title_R_4 = New System.Windows.Forms.Label
        Me.Box_Title_R_4 = New System.Windows.Forms.PictureBox
        Me.Title_R_3 = New System.Windows.Forms.Label
        Me.Box_Title_R_3 = New System.Windows.Forms.PictureBox
        Me.Title_R_2 = New System.Windows.Forms.Label
        Me.Box_Title_R_2 = New System.Windows.Forms.PictureBox
        Me.Title_Part1 = New System.Windows.Forms.Label
        Me.Title_R_1 = New System.Windows.Forms.Label
        Me.Box_Title_R_1 = New System.Windows.Forms.PictureBox
        Me.OpenBox3 = New System.Windows.Forms.PictureBox
        Me.OpenBox2 = New System.Windows.Forms.PictureBox
        Me.OpenBox1 = New System.Windows.Forms.PictureBox
        Me.OpenSlider1 = New System.Windows.Forms.PictureBox
        Me.Apps_Page = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.App_Box21 = New System.Windows.Forms.PictureBox
        Me.App_Box19 = New System.Windows.Forms.PictureBox
        Me.App_Box20 = New System.Windows.Forms.PictureBox
        Me.App_Download21 = New System.Windows.Forms.Button
        Me.App_Download20 = New System.Windows.Forms.Button
        Me.App_Download19 = New System.Windows.Forms.Button
        Me.App_Label21 = New System.Windows.Forms.Label
        Me.App_Label20 = New System.Windows.Forms.Label
        Me.App_Label19 = New System.Windows.Forms.Label
        Me.App_Box18 = New System.Windows.Forms.PictureBox
        Me.App_Box16 = New System.Windows.Forms.PictureBox
        Me.App_Box17 = New System.Windows.Forms.PictureBox
        Me.App_Box13 = New System.Windows.Forms.PictureBox
        Me.App_Box14 = New System.Windows.Forms.PictureBox
        Me.App_Box15 = New System.Windows.Forms.PictureBox
        Me.App_Box12 = New System.Windows.Forms.PictureBox
        Me.App_Box10 = New System.Windows.Forms.PictureBox
        Me.App_Box11 = New System.Windows.Forms.PictureBox
        Me.App_Box9 = New System.Windows.Forms.PictureBox
        Me.App_Box8 = New System.Windows.Forms.PictureBox
        Me.App_Box7 = New System.Windows.Forms.PictureBox
        Me.App_Box6 = New System.Windows.Forms.PictureBox
        Me.App_Box5 = New System.Windows.Forms.PictureBox
        Me.App_Box4 = New System.Windows.Forms.PictureBox
        Me.App_Box3 = New System.Windows.Forms.PictureBox
        Me.App_Download18 = New System.Windows.Forms.Button
        Me.App_Download17 = New System.Windows.Forms.Button
        Me.App_Download16 = New System.Windows.Forms.Button
        Me.App_Label18 = New System.Windows.Forms.Label
        Me.App_Label17 = New System.Windows.Forms.Label
        Me.App_Label16 = New System.Windows.Forms.Label
        Me.App_Download15 = New System.Windows.Forms.Button
        Me.App_Download14 = New System.Windows.Forms.Button
        Me.App_Download13 = New System.Windows.Forms.Button
        Me.App_Label15 = New System.Windows.Forms.Label
        Me.App_Label14 = New System.Windows.Forms.Label
        Me.App_Label13 = New System.Windows.Forms.Label
        Me.App_Download12 = New System.Windows.Forms.Button
        Me.App_Download11 = New System.Windows.Forms.Button
        Me.App_Download10 = New System.Windows.Forms.Button
        Me.App_Label12 = New System.Windows.Forms.Label
        Me.App_Label11 = New System.Windows.Forms.Label
        Me.App_Label10 = New System.Windows.Forms.Label
        Me.App_Download9 = New System.Windows.Forms.Button
        Me.App_Download8 = New System.Windows.Forms.Button
        Me.App_Download7 = New System.Windows.Forms.Button
        Me.App_Label9 = New System.Windows.Forms.Label
        Me.App_Label8 = New System.Windows.Forms.Label
        Me.App_Label7 = New System.Windows.Forms.Label
        Me.App_Download6 = New System.Windows.Forms.Button
        Me.App_Download5 = New System.Windows.Forms.Button
        Me.App_Download4 = New System.Windows.Forms.Button
        Me.App_Label6 = New System.Windows.Forms.Label
        Me.App_Label5 = New System.Windows.Forms.Label
        Me.App_Label4 = New System.Windows.Forms.Label
        Me.App_Download3 = New System.Windows.Forms.Button
        Me.App_Download2 = New System.Windows.Forms.Button
        Me.App_Download1 = New System.Windows.Forms.Button
        Me.App_Label3 = New System.Windows.Forms.Label
        Me.App_Label2 = New System.Windows.Forms.Label
        Me.App_Box2 = New System.Windows.Forms.PictureBox
        Me.App_Label1 = New System.Windows.Forms.Label
        Me.App_Box1 = New System.Windows.Forms.PictureBox
        Me.Updates_Page = New System.Windows.Forms.TabPage
        Me.UpdateBox14 = New System.Windows.Forms.PictureBox
        Me.Update_Download14 = New System.Windows.Forms.Button
        Me.UpdateLabel14 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.UpdateBox13 = New System.Windows.Forms.PictureBox
        Me.Update_Download13 = New System.Windows.Forms.Button
        Me.UpdateLabel13 = New System.Windows.Forms.Label
        Me.UpdateBox12 = New System.Windows.Forms.PictureBox
        Me.Update_Download12 = New System.Windows.Forms.Button
        Me.UpdateLabel12 = New System.Windows.Forms.Label
        Me.Separator_12 = New System.Windows.Forms.Label
        Me.UpdateBox11 = New System.Windows.Forms.PictureBox
        Me.Update_Download11 = New System.Windows.Forms.Button
        Me.UpdateLabel11 = New System.Windows.Forms.Label
        Me.Separator_11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.UpdateBox7 = New System.Windows.Forms.PictureBox
        Me.UpdateBox6 = New System.Windows.Forms.PictureBox
        Me.UpdateBox5 = New System.Windows.Forms.PictureBox
        Me.UpdateBox4 = New System.Windows.Forms.PictureBox
        Me.UpdateBox3 = New System.Windows.Forms.PictureBox
        Me.UpdateBox2 = New System.Windows.Forms.PictureBox
        Me.UpdateBox10 = New System.Windows.Forms.PictureBox
        Me.Update_Download10 = New System.Windows.Forms.Button
        Me.UpdateLabel10 = New System.Windows.Forms.Label
        Me.Separator_10 = New System.Windows.Forms.Label
        Me.UpdateBox9 = New System.Windows.Forms.PictureBox
        Me.Update_Download9 = New System.Windows.Forms.Button
        Me.UpdateLabel9 = New System.Windows.Forms.Label
        Me.UpdateBox8 = New System.Windows.Forms.PictureBox
        Me.Update_Download8 = New System.Windows.Forms.Button
        Me.UpdateLabel8 = New System.Windows.Forms.Label
        Me.Separator_9 = New System.Windows.Forms.Label
        Me.Update_Download7 = New System.Windows.Forms.Button
        Me.UpdateLabel7 = New System.Windows.Forms.Label
        Me.Separator_8 = New System.Windows.Forms.Label
        Me.Update_Download6 = New System.Windows.Forms.Button
        Me.UpdateLabel6 = New System.Windows.Forms.Label
        Me.Separator_6 = New System.Windows.Forms.Label
        Me.Update_Download5 = New System.Windows.Forms.Button
        Me.UpdateLabel5 = New System.Windows.Forms.Label
        Me.Separator_5 = New System.Windows.Forms.Label
        Me.Update_Download4 = New System.Windows.Forms.Button
        Me.UpdateLabel4 = New System.Windows.Forms.Label
        Me.Separator_4 = New System.Windows.Forms.Label
        Me.Update_Download3 = New System.Windows.Forms.Button
        Me.UpdateLabel3 = New System.Windows.Forms.Label
        Me.Separator_3 = New System.Windows.Forms.Label
        Me.Update_Download2 = New System.Windows.Forms.Button
        Me.UpdateLabel2 = New System.Windows.Forms.Label
        Me.Separator_2 = New System.Windows.Forms.Label
        Me.UpdateBox_1 = New System.Windows.Forms.PictureBox
        Me.Update_Download1 = New System.Windows.Forms.Button
        Me.UpdateLabel1 = New System.Windows.Forms.Label
        Me.Separator_1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.OS_Page = New System.Windows.Forms.TabPage
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Button55 = New System.Windows.Forms.Button
        Me.Label76 = New System.Windows.Forms.Label
        Me.PictureBox58 = New System.Windows.Forms.PictureBox
        Me.Button56 = New System.Windows.Forms.Button
        Me.Label77 = New System.Windows.Forms.Label
        Me.PictureBox59 = New System.Windows.Forms.PictureBox
        Me.Button57 = New System.Windows.Forms.Button
        Me.Label78 = New System.Windows.Forms.Label
        Me.PictureBox60 = New System.Windows.Forms.PictureBox
        Me.Button58 = New System.Windows.Forms.Button
        Me.Label79 = New System.Windows.Forms.Label
        Me.PictureBox61 = New System.Windows.Forms.PictureBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Button51 = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.Button52 = New System.Windows.Forms.Button
        Me.Label72 = New System.Windows.Forms.Label
        Me.PictureBox55 = New System.Windows.Forms.PictureBox
        Me.Button53 = New System.Windows.Forms.Button
        Me.Label73 = New System.Windows.Forms.Label
        Me.PictureBox56 = New System.Windows.Forms.PictureBox
        Me.Button54 = New System.Windows.Forms.Button
        Me.Label74 = New System.Windows.Forms.Label
        Me.PictureBox57 = New System.Windows.Forms.PictureBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Button50 = New System.Windows.Forms.Button
        Me.Label68 = New System.Windows.Forms.Label
        Me.PictureBox53 = New System.Windows.Forms.PictureBox
        Me.Button49 = New System.Windows.Forms.Button
        Me.Label67 = New System.Windows.Forms.Label
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.Button48 = New System.Windows.Forms.Button
        Me.Label66 = New System.Windows.Forms.Label
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.Button47 = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Repo_Page = New System.Windows.Forms.TabPage
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Repository_Button = New System.Windows.Forms.Button
        Me.Downloads_Button = New System.Windows.Forms.Button
        Me.Download_Panel = New System.Windows.Forms.Panel
        Me.SpeedMeter = New System.Windows.Forms.Label
        Me.Cancel_Download = New System.Windows.Forms.Button
        Me.DownloadPercent = New System.Windows.Forms.Label
        Me.DownloadingName = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Download_R_8 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.NameList = New System.Windows.Forms.ListBox
        Me.Downloader = New System.Net.WebClient
        Me.SaveMyHomeDownload = New System.Windows.Forms.SaveFileDialog
        Me.MIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ExtensionList = New System.Windows.Forms.ListBox
        Me.URLList = New System.Windows.Forms.ListBox
        Me.SaveMyDownload = New System.Windows.Forms.SaveFileDialog
        CType(Me.Logo_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLI_Toolbar_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HF_TabControl.SuspendLayout()
        Me.Home_Page.SuspendLayout()
        CType(Me.Box_Title_E_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_E_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_E_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_E_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_E_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_E_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_R_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_R_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_R_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_R_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_R_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_Title_R_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Apps_Page.SuspendLayout()
        CType(Me.App_Box21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_Box1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Updates_Page.SuspendLayout()
        CType(Me.UpdateBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateBox_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OS_Page.SuspendLayout()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Repo_Page.SuspendLayout()
        Me.Download_Panel.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SettingsButton_HF
        '
        Me.SettingsButton_HF.Location = New System.Drawing.Point(492, 37)
        Me.SettingsButton_HF.Name = "SettingsButton_HF"
        Me.SettingsButton_HF.Size = New System.Drawing.Size(157, 23)
        Me.SettingsButton_HF.TabIndex = 1
        Me.SettingsButton_HF.Text = "Settings"
        Me.SettingsButton_HF.UseVisualStyleBackColor = True
        '
        'HomeButton_HF
        '
        Me.HomeButton_HF.Location = New System.Drawing.Point(166, 8)
        Me.HomeButton_HF.Name = "HomeButton_HF"
        Me.HomeButton_HF.Size = New System.Drawing.Size(157, 23)
        Me.HomeButton_HF.TabIndex = 2
        Me.HomeButton_HF.Text = "Home"
        Me.HomeButton_HF.UseVisualStyleBackColor = True
        '
        'AppsButton_HF
        '
        Me.AppsButton_HF.Location = New System.Drawing.Point(329, 8)
        Me.AppsButton_HF.Name = "AppsButton_HF"
        Me.AppsButton_HF.Size = New System.Drawing.Size(157, 23)
        Me.AppsButton_HF.TabIndex = 4
        Me.AppsButton_HF.Text = "Apps"
        Me.AppsButton_HF.UseVisualStyleBackColor = True
        '
        'UpdateButton_HF
        '
        Me.UpdateButton_HF.Location = New System.Drawing.Point(492, 8)
        Me.UpdateButton_HF.Name = "UpdateButton_HF"
        Me.UpdateButton_HF.Size = New System.Drawing.Size(157, 23)
        Me.UpdateButton_HF.TabIndex = 5
        Me.UpdateButton_HF.Text = "Updates"
        Me.UpdateButton_HF.UseVisualStyleBackColor = True
        '
        'Logo_HF
        '
        Me.Logo_HF.BackColor = System.Drawing.Color.Transparent
        Me.Logo_HF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Logo_HF.Image = My.Resources.Resources.logo_white
        Me.Logo_HF.Location = New System.Drawing.Point(3, 4)
        Me.Logo_HF.Name = "Logo_HF"
        Me.Logo_HF.Size = New System.Drawing.Size(157, 50)
        Me.Logo_HF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo_HF.TabIndex = 3
        Me.Logo_HF.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.gradient
        Me.PictureBox1.Location = New System.Drawing.Point(3, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(635, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.standalone
        Me.PictureBox2.Location = New System.Drawing.Point(621, -1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(204, 67)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'CLI_Toolbar_HF
        '
        Me.CLI_Toolbar_HF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLI_Toolbar_HF.Image = My.Resources.Resources.pict__toolbar_pannel_ms_windows_vista_user_interface_vector_stencils_library1___Copie
        Me.CLI_Toolbar_HF.Location = New System.Drawing.Point(-25, 65)
        Me.CLI_Toolbar_HF.Name = "CLI_Toolbar_HF"
        Me.CLI_Toolbar_HF.Size = New System.Drawing.Size(887, 29)
        Me.CLI_Toolbar_HF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CLI_Toolbar_HF.TabIndex = 8
        Me.CLI_Toolbar_HF.TabStop = False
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
        'UpdateTimer
        '
        Me.UpdateTimer.Enabled = True
        Me.UpdateTimer.Interval = 1000
        '
        'HF_TabControl
        '
        Me.HF_TabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HF_TabControl.Controls.Add(Me.Home_Page)
        Me.HF_TabControl.Controls.Add(Me.Apps_Page)
        Me.HF_TabControl.Controls.Add(Me.Updates_Page)
        Me.HF_TabControl.Controls.Add(Me.OS_Page)
        Me.HF_TabControl.Controls.Add(Me.Repo_Page)
        Me.HF_TabControl.Location = New System.Drawing.Point(-5, 71)
        Me.HF_TabControl.Name = "HF_TabControl"
        Me.HF_TabControl.SelectedIndex = 0
        Me.HF_TabControl.Size = New System.Drawing.Size(833, 710)
        Me.HF_TabControl.TabIndex = 9
        '
        'Home_Page
        '
        Me.Home_Page.AutoScroll = True
        Me.Home_Page.BackColor = System.Drawing.Color.White
        Me.Home_Page.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Home_Page.Controls.Add(Me.Bottom_1)
        Me.Home_Page.Controls.Add(Me.Download_O_2)
        Me.Home_Page.Controls.Add(Me.Download_O_3)
        Me.Home_Page.Controls.Add(Me.Download_O_4)
        Me.Home_Page.Controls.Add(Me.Download_O_1)
        Me.Home_Page.Controls.Add(Me.Download_E_4)
        Me.Home_Page.Controls.Add(Me.Download_E_5)
        Me.Home_Page.Controls.Add(Me.Download_E_6)
        Me.Home_Page.Controls.Add(Me.Download_E_3)
        Me.Home_Page.Controls.Add(Me.Download_E_2)
        Me.Home_Page.Controls.Add(Me.Download_E_1)
        Me.Home_Page.Controls.Add(Me.Download_R_6)
        Me.Home_Page.Controls.Add(Me.Download_R_5)
        Me.Home_Page.Controls.Add(Me.Download_R_4)
        Me.Home_Page.Controls.Add(Me.Download_R_3)
        Me.Home_Page.Controls.Add(Me.Download_R_2)
        Me.Home_Page.Controls.Add(Me.Download_R_1)
        Me.Home_Page.Controls.Add(Me.Title_E_6)
        Me.Home_Page.Controls.Add(Me.Box_Title_E_6)
        Me.Home_Page.Controls.Add(Me.Title_E_5)
        Me.Home_Page.Controls.Add(Me.Box_Title_E_5)
        Me.Home_Page.Controls.Add(Me.Title_E_4)
        Me.Home_Page.Controls.Add(Me.Box_Title_E_4)
        Me.Home_Page.Controls.Add(Me.Title_E_3)
        Me.Home_Page.Controls.Add(Me.Box_Title_E_3)
        Me.Home_Page.Controls.Add(Me.Title_E_2)
        Me.Home_Page.Controls.Add(Me.Box_Title_E_2)
        Me.Home_Page.Controls.Add(Me.Title_E_1)
        Me.Home_Page.Controls.Add(Me.Box_Title_E_1)
        Me.Home_Page.Controls.Add(Me.Label13)
        Me.Home_Page.Controls.Add(Me.Title_R_6)
        Me.Home_Page.Controls.Add(Me.Box_Title_R_6)
        Me.Home_Page.Controls.Add(Me.Title_R_5)
        Me.Home_Page.Controls.Add(Me.Box_Title_R_5)
        Me.Home_Page.Controls.Add(Me.Title_R_4)
        Me.Home_Page.Controls.Add(Me.Box_Title_R_4)
        Me.Home_Page.Controls.Add(Me.Title_R_3)
        Me.Home_Page.Controls.Add(Me.Box_Title_R_3)
        Me.Home_Page.Controls.Add(Me.Title_R_2)
        Me.Home_Page.Controls.Add(Me.Box_Title_R_2)
        Me.Home_Page.Controls.Add(Me.Title_Part1)
        Me.Home_Page.Controls.Add(Me.Title_R_1)
        Me.Home_Page.Controls.Add(Me.Box_Title_R_1)
        Me.Home_Page.Controls.Add(Me.OpenBox3)
        Me.Home_Page.Controls.Add(Me.OpenBox2)
        Me.Home_Page.Controls.Add(Me.OpenBox1)
        Me.Home_Page.Controls.Add(Me.OpenSlider1)
        Me.Home_Page.Location = New System.Drawing.Point(4, 22)
        Me.Home_Page.Name = "Home_Page"
        Me.Home_Page.Padding = New System.Windows.Forms.Padding(3)
        Me.Home_Page.Size = New System.Drawing.Size(825, 684)
        Me.Home_Page.TabIndex = 0
        Me.Home_Page.Text = "TabPage1"
        '
        'Bottom_1
        '
        Me.Bottom_1.AutoSize = True
        Me.Bottom_1.Location = New System.Drawing.Point(6, 801)
        Me.Bottom_1.Name = "Bottom_1"
        Me.Bottom_1.Size = New System.Drawing.Size(0, 13)
        Me.Bottom_1.TabIndex = 82
        '
        'Download_O_2
        '
        Me.Download_O_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_O_2.Location = New System.Drawing.Point(721, 84)
        Me.Download_O_2.Name = "Download_O_2"
        Me.Download_O_2.Size = New System.Drawing.Size(75, 21)
        Me.Download_O_2.TabIndex = 81
        Me.Download_O_2.Text = "Download"
        Me.Download_O_2.UseVisualStyleBackColor = True
        '
        'Download_O_3
        '
        Me.Download_O_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_O_3.Location = New System.Drawing.Point(721, 186)
        Me.Download_O_3.Name = "Download_O_3"
        Me.Download_O_3.Size = New System.Drawing.Size(75, 21)
        Me.Download_O_3.TabIndex = 80
        Me.Download_O_3.Text = "Download"
        Me.Download_O_3.UseVisualStyleBackColor = True
        '
        'Download_O_4
        '
        Me.Download_O_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_O_4.Location = New System.Drawing.Point(721, 288)
        Me.Download_O_4.Name = "Download_O_4"
        Me.Download_O_4.Size = New System.Drawing.Size(75, 21)
        Me.Download_O_4.TabIndex = 79
        Me.Download_O_4.Text = "Download"
        Me.Download_O_4.UseVisualStyleBackColor = True
        '
        'Download_O_1
        '
        Me.Download_O_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_O_1.Location = New System.Drawing.Point(530, 279)
        Me.Download_O_1.Name = "Download_O_1"
        Me.Download_O_1.Size = New System.Drawing.Size(75, 21)
        Me.Download_O_1.TabIndex = 78
        Me.Download_O_1.Text = "Download"
        Me.Download_O_1.UseVisualStyleBackColor = True
        '
        'Download_E_4
        '
        Me.Download_E_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_E_4.Location = New System.Drawing.Point(167, 744)
        Me.Download_E_4.Name = "Download_E_4"
        Me.Download_E_4.Size = New System.Drawing.Size(75, 21)
        Me.Download_E_4.TabIndex = 77
        Me.Download_E_4.Text = "Download"
        Me.Download_E_4.UseVisualStyleBackColor = True
        '
        'Download_E_5
        '
        Me.Download_E_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_E_5.Location = New System.Drawing.Point(393, 744)
        Me.Download_E_5.Name = "Download_E_5"
        Me.Download_E_5.Size = New System.Drawing.Size(75, 21)
        Me.Download_E_5.TabIndex = 76
        Me.Download_E_5.Text = "Download"
        Me.Download_E_5.UseVisualStyleBackColor = True
        '
        'Download_E_6
        '
        Me.Download_E_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_E_6.Location = New System.Drawing.Point(619, 744)
        Me.Download_E_6.Name = "Download_E_6"
        Me.Download_E_6.Size = New System.Drawing.Size(75, 21)
        Me.Download_E_6.TabIndex = 75
        Me.Download_E_6.Text = "Download"
        Me.Download_E_6.UseVisualStyleBackColor = True
        '
        'Download_E_3
        '
        Me.Download_E_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_E_3.Location = New System.Drawing.Point(619, 639)
        Me.Download_E_3.Name = "Download_E_3"
        Me.Download_E_3.Size = New System.Drawing.Size(75, 21)
        Me.Download_E_3.TabIndex = 74
        Me.Download_E_3.Text = "Download"
        Me.Download_E_3.UseVisualStyleBackColor = True
        '
        'Download_E_2
        '
        Me.Download_E_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_E_2.Location = New System.Drawing.Point(393, 639)
        Me.Download_E_2.Name = "Download_E_2"
        Me.Download_E_2.Size = New System.Drawing.Size(75, 21)
        Me.Download_E_2.TabIndex = 73
        Me.Download_E_2.Text = "Download"
        Me.Download_E_2.UseVisualStyleBackColor = True
        '
        'Download_E_1
        '
        Me.Download_E_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_E_1.Location = New System.Drawing.Point(167, 639)
        Me.Download_E_1.Name = "Download_E_1"
        Me.Download_E_1.Size = New System.Drawing.Size(75, 21)
        Me.Download_E_1.TabIndex = 72
        Me.Download_E_1.Text = "Download"
        Me.Download_E_1.UseVisualStyleBackColor = True
        '
        'Download_R_6
        '
        Me.Download_R_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_R_6.Location = New System.Drawing.Point(619, 517)
        Me.Download_R_6.Name = "Download_R_6"
        Me.Download_R_6.Size = New System.Drawing.Size(75, 21)
        Me.Download_R_6.TabIndex = 71
        Me.Download_R_6.Text = "Download"
        Me.Download_R_6.UseVisualStyleBackColor = True
        '
        'Download_R_5
        '
        Me.Download_R_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_R_5.Location = New System.Drawing.Point(396, 517)
        Me.Download_R_5.Name = "Download_R_5"
        Me.Download_R_5.Size = New System.Drawing.Size(75, 21)
        Me.Download_R_5.TabIndex = 70
        Me.Download_R_5.Text = "Download"
        Me.Download_R_5.UseVisualStyleBackColor = True
        '
        'Download_R_4
        '
        Me.Download_R_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_R_4.Location = New System.Drawing.Point(170, 517)
        Me.Download_R_4.Name = "Download_R_4"
        Me.Download_R_4.Size = New System.Drawing.Size(75, 21)
        Me.Download_R_4.TabIndex = 69
        Me.Download_R_4.Text = "Download"
        Me.Download_R_4.UseVisualStyleBackColor = True
        '
        'Download_R_3
        '
        Me.Download_R_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_R_3.Location = New System.Drawing.Point(619, 412)
        Me.Download_R_3.Name = "Download_R_3"
        Me.Download_R_3.Size = New System.Drawing.Size(75, 21)
        Me.Download_R_3.TabIndex = 68
        Me.Download_R_3.Text = "Download"
        Me.Download_R_3.UseVisualStyleBackColor = True
        '
        'Download_R_2
        '
        Me.Download_R_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_R_2.Location = New System.Drawing.Point(393, 412)
        Me.Download_R_2.Name = "Download_R_2"
        Me.Download_R_2.Size = New System.Drawing.Size(75, 21)
        Me.Download_R_2.TabIndex = 67
        Me.Download_R_2.Text = "Download"
        Me.Download_R_2.UseVisualStyleBackColor = True
        '
        'Download_R_1
        '
        Me.Download_R_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_R_1.Location = New System.Drawing.Point(167, 412)
        Me.Download_R_1.Name = "Download_R_1"
        Me.Download_R_1.Size = New System.Drawing.Size(75, 21)
        Me.Download_R_1.TabIndex = 66
        Me.Download_R_1.Text = "Download"
        Me.Download_R_1.UseVisualStyleBackColor = True
        '
        'Title_E_6
        '
        Me.Title_E_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_E_6.AutoSize = True
        Me.Title_E_6.BackColor = System.Drawing.Color.Transparent
        Me.Title_E_6.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_E_6.ForeColor = System.Drawing.Color.Black
        Me.Title_E_6.Location = New System.Drawing.Point(619, 701)
        Me.Title_E_6.Name = "Title_E_6"
        Me.Title_E_6.Size = New System.Drawing.Size(150, 18)
        Me.Title_E_6.TabIndex = 64
        Me.Title_E_6.Text = "#MyAPPSuggest3"
        Me.Title_E_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_E_6
        '
        Me.Box_Title_E_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_E_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_E_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_E_6.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_E_6.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_E_6.Location = New System.Drawing.Point(549, 701)
        Me.Box_Title_E_6.Name = "Box_Title_E_6"
        Me.Box_Title_E_6.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_E_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_E_6.TabIndex = 63
        Me.Box_Title_E_6.TabStop = False
        '
        'Title_E_5
        '
        Me.Title_E_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_E_5.AutoSize = True
        Me.Title_E_5.BackColor = System.Drawing.Color.Transparent
        Me.Title_E_5.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_E_5.ForeColor = System.Drawing.Color.Black
        Me.Title_E_5.Location = New System.Drawing.Point(393, 701)
        Me.Title_E_5.Name = "Title_E_5"
        Me.Title_E_5.Size = New System.Drawing.Size(150, 18)
        Me.Title_E_5.TabIndex = 61
        Me.Title_E_5.Text = "#MyAPPSuggest2"
        Me.Title_E_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_E_5
        '
        Me.Box_Title_E_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_E_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_E_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_E_5.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_E_5.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_E_5.Location = New System.Drawing.Point(323, 701)
        Me.Box_Title_E_5.Name = "Box_Title_E_5"
        Me.Box_Title_E_5.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_E_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_E_5.TabIndex = 60
        Me.Box_Title_E_5.TabStop = False
        '
        'Title_E_4
        '
        Me.Title_E_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_E_4.AutoSize = True
        Me.Title_E_4.BackColor = System.Drawing.Color.Transparent
        Me.Title_E_4.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_E_4.ForeColor = System.Drawing.Color.Black
        Me.Title_E_4.Location = New System.Drawing.Point(167, 701)
        Me.Title_E_4.Name = "Title_E_4"
        Me.Title_E_4.Size = New System.Drawing.Size(150, 18)
        Me.Title_E_4.TabIndex = 58
        Me.Title_E_4.Text = "#MyAPPSuggest1"
        Me.Title_E_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_E_4
        '
        Me.Box_Title_E_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_E_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_E_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_E_4.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_E_4.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_E_4.Location = New System.Drawing.Point(97, 701)
        Me.Box_Title_E_4.Name = "Box_Title_E_4"
        Me.Box_Title_E_4.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_E_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_E_4.TabIndex = 57
        Me.Box_Title_E_4.TabStop = False
        '
        'Title_E_3
        '
        Me.Title_E_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_E_3.AutoSize = True
        Me.Title_E_3.BackColor = System.Drawing.Color.Transparent
        Me.Title_E_3.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_E_3.ForeColor = System.Drawing.Color.Black
        Me.Title_E_3.Location = New System.Drawing.Point(619, 596)
        Me.Title_E_3.Name = "Title_E_3"
        Me.Title_E_3.Size = New System.Drawing.Size(150, 18)
        Me.Title_E_3.TabIndex = 55
        Me.Title_E_3.Text = "#MyAPPSuggest3"
        Me.Title_E_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_E_3
        '
        Me.Box_Title_E_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_E_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_E_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_E_3.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_E_3.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_E_3.Location = New System.Drawing.Point(549, 596)
        Me.Box_Title_E_3.Name = "Box_Title_E_3"
        Me.Box_Title_E_3.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_E_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_E_3.TabIndex = 54
        Me.Box_Title_E_3.TabStop = False
        '
        'Title_E_2
        '
        Me.Title_E_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_E_2.AutoSize = True
        Me.Title_E_2.BackColor = System.Drawing.Color.Transparent
        Me.Title_E_2.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_E_2.ForeColor = System.Drawing.Color.Black
        Me.Title_E_2.Location = New System.Drawing.Point(393, 596)
        Me.Title_E_2.Name = "Title_E_2"
        Me.Title_E_2.Size = New System.Drawing.Size(150, 18)
        Me.Title_E_2.TabIndex = 52
        Me.Title_E_2.Text = "#MyAPPSuggest2"
        Me.Title_E_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_E_2
        '
        Me.Box_Title_E_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_E_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_E_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_E_2.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_E_2.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_E_2.Location = New System.Drawing.Point(323, 596)
        Me.Box_Title_E_2.Name = "Box_Title_E_2"
        Me.Box_Title_E_2.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_E_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_E_2.TabIndex = 51
        Me.Box_Title_E_2.TabStop = False
        '
        'Title_E_1
        '
        Me.Title_E_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_E_1.AutoSize = True
        Me.Title_E_1.BackColor = System.Drawing.Color.Transparent
        Me.Title_E_1.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_E_1.ForeColor = System.Drawing.Color.Black
        Me.Title_E_1.Location = New System.Drawing.Point(167, 596)
        Me.Title_E_1.Name = "Title_E_1"
        Me.Title_E_1.Size = New System.Drawing.Size(150, 18)
        Me.Title_E_1.TabIndex = 49
        Me.Title_E_1.Text = "#MyAPPSuggest1"
        Me.Title_E_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_E_1
        '
        Me.Box_Title_E_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_E_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_E_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_E_1.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_E_1.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_E_1.Location = New System.Drawing.Point(97, 596)
        Me.Box_Title_E_1.Name = "Box_Title_E_1"
        Me.Box_Title_E_1.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_E_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_E_1.TabIndex = 48
        Me.Box_Title_E_1.TabStop = False
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(43, 561)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(129, 18)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "&Editor's Choice"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Title_R_6
        '
        Me.Title_R_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_R_6.AutoSize = True
        Me.Title_R_6.BackColor = System.Drawing.Color.Transparent
        Me.Title_R_6.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_R_6.ForeColor = System.Drawing.Color.Black
        Me.Title_R_6.Location = New System.Drawing.Point(619, 474)
        Me.Title_R_6.Name = "Title_R_6"
        Me.Title_R_6.Size = New System.Drawing.Size(150, 18)
        Me.Title_R_6.TabIndex = 45
        Me.Title_R_6.Text = "#MyAPPSuggest3"
        Me.Title_R_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_R_6
        '
        Me.Box_Title_R_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_R_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_R_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_R_6.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_R_6.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_R_6.Location = New System.Drawing.Point(549, 474)
        Me.Box_Title_R_6.Name = "Box_Title_R_6"
        Me.Box_Title_R_6.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_R_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_R_6.TabIndex = 44
        Me.Box_Title_R_6.TabStop = False
        '
        'Title_R_5
        '
        Me.Title_R_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_R_5.AutoSize = True
        Me.Title_R_5.BackColor = System.Drawing.Color.Transparent
        Me.Title_R_5.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_R_5.ForeColor = System.Drawing.Color.Black
        Me.Title_R_5.Location = New System.Drawing.Point(393, 474)
        Me.Title_R_5.Name = "Title_R_5"
        Me.Title_R_5.Size = New System.Drawing.Size(150, 18)
        Me.Title_R_5.TabIndex = 42
        Me.Title_R_5.Text = "#MyAPPSuggest2"
        Me.Title_R_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_R_5
        '
        Me.Box_Title_R_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_R_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_R_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_R_5.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_R_5.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_R_5.Location = New System.Drawing.Point(323, 474)
        Me.Box_Title_R_5.Name = "Box_Title_R_5"
        Me.Box_Title_R_5.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_R_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_R_5.TabIndex = 41
        Me.Box_Title_R_5.TabStop = False
        '
        'Title_R_4
        '
        Me.Title_R_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_R_4.AutoSize = True
        Me.Title_R_4.BackColor = System.Drawing.Color.Transparent
        Me.Title_R_4.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_R_4.ForeColor = System.Drawing.Color.Black
        Me.Title_R_4.Location = New System.Drawing.Point(167, 474)
        Me.Title_R_4.Name = "Title_R_4"
        Me.Title_R_4.Size = New System.Drawing.Size(150, 18)
        Me.Title_R_4.TabIndex = 39
        Me.Title_R_4.Text = "#MyAPPSuggest1"
        Me.Title_R_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_R_4
        '
        Me.Box_Title_R_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_R_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_R_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_R_4.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_R_4.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_R_4.Location = New System.Drawing.Point(97, 474)
        Me.Box_Title_R_4.Name = "Box_Title_R_4"
        Me.Box_Title_R_4.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_R_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_R_4.TabIndex = 38
        Me.Box_Title_R_4.TabStop = False
        '
        'Title_R_3
        '
        Me.Title_R_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_R_3.AutoSize = True
        Me.Title_R_3.BackColor = System.Drawing.Color.Transparent
        Me.Title_R_3.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_R_3.ForeColor = System.Drawing.Color.Black
        Me.Title_R_3.Location = New System.Drawing.Point(619, 369)
        Me.Title_R_3.Name = "Title_R_3"
        Me.Title_R_3.Size = New System.Drawing.Size(150, 18)
        Me.Title_R_3.TabIndex = 36
        Me.Title_R_3.Text = "#MyAPPSuggest3"
        Me.Title_R_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_R_3
        '
        Me.Box_Title_R_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_R_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_R_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_R_3.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_R_3.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_R_3.Location = New System.Drawing.Point(549, 369)
        Me.Box_Title_R_3.Name = "Box_Title_R_3"
        Me.Box_Title_R_3.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_R_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_R_3.TabIndex = 35
        Me.Box_Title_R_3.TabStop = False
        '
        'Title_R_2
        '
        Me.Title_R_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_R_2.AutoSize = True
        Me.Title_R_2.BackColor = System.Drawing.Color.Transparent
        Me.Title_R_2.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_R_2.ForeColor = System.Drawing.Color.Black
        Me.Title_R_2.Location = New System.Drawing.Point(393, 369)
        Me.Title_R_2.Name = "Title_R_2"
        Me.Title_R_2.Size = New System.Drawing.Size(150, 18)
        Me.Title_R_2.TabIndex = 33
        Me.Title_R_2.Text = "#MyAPPSuggest2"
        Me.Title_R_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_R_2
        '
        Me.Box_Title_R_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_R_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_R_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_R_2.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_R_2.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_R_2.Location = New System.Drawing.Point(323, 369)
        Me.Box_Title_R_2.Name = "Box_Title_R_2"
        Me.Box_Title_R_2.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_R_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_R_2.TabIndex = 32
        Me.Box_Title_R_2.TabStop = False
        '
        'Title_Part1
        '
        Me.Title_Part1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_Part1.AutoSize = True
        Me.Title_Part1.BackColor = System.Drawing.Color.Transparent
        Me.Title_Part1.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_Part1.ForeColor = System.Drawing.Color.Black
        Me.Title_Part1.Location = New System.Drawing.Point(40, 331)
        Me.Title_Part1.Name = "Title_Part1"
        Me.Title_Part1.Size = New System.Drawing.Size(164, 18)
        Me.Title_Part1.TabIndex = 30
        Me.Title_Part1.Text = "&Recommended App"
        Me.Title_Part1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Title_R_1
        '
        Me.Title_R_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_R_1.AutoSize = True
        Me.Title_R_1.BackColor = System.Drawing.Color.Transparent
        Me.Title_R_1.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Title_R_1.ForeColor = System.Drawing.Color.Black
        Me.Title_R_1.Location = New System.Drawing.Point(167, 369)
        Me.Title_R_1.Name = "Title_R_1"
        Me.Title_R_1.Size = New System.Drawing.Size(150, 18)
        Me.Title_R_1.TabIndex = 29
        Me.Title_R_1.Text = "#MyAPPSuggest1"
        Me.Title_R_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Box_Title_R_1
        '
        Me.Box_Title_R_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Box_Title_R_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Box_Title_R_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Box_Title_R_1.ErrorImage = My.Resources.Resources.icon
        Me.Box_Title_R_1.InitialImage = My.Resources.Resources.icon
        Me.Box_Title_R_1.Location = New System.Drawing.Point(97, 369)
        Me.Box_Title_R_1.Name = "Box_Title_R_1"
        Me.Box_Title_R_1.Size = New System.Drawing.Size(64, 64)
        Me.Box_Title_R_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box_Title_R_1.TabIndex = 28
        Me.Box_Title_R_1.TabStop = False
        '
        'OpenBox3
        '
        Me.OpenBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OpenBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenBox3.ErrorImage = My.Resources.Resources.none
        Me.OpenBox3.InitialImage = My.Resources.Resources.none
        Me.OpenBox3.Location = New System.Drawing.Point(623, 213)
        Me.OpenBox3.Name = "OpenBox3"
        Me.OpenBox3.Size = New System.Drawing.Size(173, 96)
        Me.OpenBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenBox3.TabIndex = 27
        Me.OpenBox3.TabStop = False
        '
        'OpenBox2
        '
        Me.OpenBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OpenBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenBox2.ErrorImage = My.Resources.Resources.none
        Me.OpenBox2.InitialImage = My.Resources.Resources.none
        Me.OpenBox2.Location = New System.Drawing.Point(623, 111)
        Me.OpenBox2.Name = "OpenBox2"
        Me.OpenBox2.Size = New System.Drawing.Size(173, 96)
        Me.OpenBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenBox2.TabIndex = 26
        Me.OpenBox2.TabStop = False
        '
        'OpenBox1
        '
        Me.OpenBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OpenBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenBox1.ErrorImage = My.Resources.Resources.none
        Me.OpenBox1.InitialImage = My.Resources.Resources.none
        Me.OpenBox1.Location = New System.Drawing.Point(623, 9)
        Me.OpenBox1.Name = "OpenBox1"
        Me.OpenBox1.Size = New System.Drawing.Size(173, 96)
        Me.OpenBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenBox1.TabIndex = 25
        Me.OpenBox1.TabStop = False
        '
        'OpenSlider1
        '
        Me.OpenSlider1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OpenSlider1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenSlider1.ErrorImage = My.Resources.Resources.none
        Me.OpenSlider1.InitialImage = My.Resources.Resources.none
        Me.OpenSlider1.Location = New System.Drawing.Point(-4, 9)
        Me.OpenSlider1.Name = "OpenSlider1"
        Me.OpenSlider1.Size = New System.Drawing.Size(621, 300)
        Me.OpenSlider1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenSlider1.TabIndex = 24
        Me.OpenSlider1.TabStop = False
        '
        'Apps_Page
        '
        Me.Apps_Page.AutoScroll = True
        Me.Apps_Page.BackColor = System.Drawing.Color.White
        Me.Apps_Page.Controls.Add(Me.Label1)
        Me.Apps_Page.Controls.Add(Me.App_Box21)
        Me.Apps_Page.Controls.Add(Me.App_Box19)
        Me.Apps_Page.Controls.Add(Me.App_Box20)
        Me.Apps_Page.Controls.Add(Me.App_Download21)
        Me.Apps_Page.Controls.Add(Me.App_Download20)
        Me.Apps_Page.Controls.Add(Me.App_Download19)
        Me.Apps_Page.Controls.Add(Me.App_Label21)
        Me.Apps_Page.Controls.Add(Me.App_Label20)
        Me.Apps_Page.Controls.Add(Me.App_Label19)
        Me.Apps_Page.Controls.Add(Me.App_Box18)
        Me.Apps_Page.Controls.Add(Me.App_Box16)
        Me.Apps_Page.Controls.Add(Me.App_Box17)
        Me.Apps_Page.Controls.Add(Me.App_Box13)
        Me.Apps_Page.Controls.Add(Me.App_Box14)
        Me.Apps_Page.Controls.Add(Me.App_Box15)
        Me.Apps_Page.Controls.Add(Me.App_Box12)
        Me.Apps_Page.Controls.Add(Me.App_Box10)
        Me.Apps_Page.Controls.Add(Me.App_Box11)
        Me.Apps_Page.Controls.Add(Me.App_Box9)
        Me.Apps_Page.Controls.Add(Me.App_Box8)
        Me.Apps_Page.Controls.Add(Me.App_Box7)
        Me.Apps_Page.Controls.Add(Me.App_Box6)
        Me.Apps_Page.Controls.Add(Me.App_Box5)
        Me.Apps_Page.Controls.Add(Me.App_Box4)
        Me.Apps_Page.Controls.Add(Me.App_Box3)
        Me.Apps_Page.Controls.Add(Me.App_Download18)
        Me.Apps_Page.Controls.Add(Me.App_Download17)
        Me.Apps_Page.Controls.Add(Me.App_Download16)
        Me.Apps_Page.Controls.Add(Me.App_Label18)
        Me.Apps_Page.Controls.Add(Me.App_Label17)
        Me.Apps_Page.Controls.Add(Me.App_Label16)
        Me.Apps_Page.Controls.Add(Me.App_Download15)
        Me.Apps_Page.Controls.Add(Me.App_Download14)
        Me.Apps_Page.Controls.Add(Me.App_Download13)
        Me.Apps_Page.Controls.Add(Me.App_Label15)
        Me.Apps_Page.Controls.Add(Me.App_Label14)
        Me.Apps_Page.Controls.Add(Me.App_Label13)
        Me.Apps_Page.Controls.Add(Me.App_Download12)
        Me.Apps_Page.Controls.Add(Me.App_Download11)
        Me.Apps_Page.Controls.Add(Me.App_Download10)
        Me.Apps_Page.Controls.Add(Me.App_Label12)
        Me.Apps_Page.Controls.Add(Me.App_Label11)
        Me.Apps_Page.Controls.Add(Me.App_Label10)
        Me.Apps_Page.Controls.Add(Me.App_Download9)
        Me.Apps_Page.Controls.Add(Me.App_Download8)
        Me.Apps_Page.Controls.Add(Me.App_Download7)
        Me.Apps_Page.Controls.Add(Me.App_Label9)
        Me.Apps_Page.Controls.Add(Me.App_Label8)
        Me.Apps_Page.Controls.Add(Me.App_Label7)
        Me.Apps_Page.Controls.Add(Me.App_Download6)
        Me.Apps_Page.Controls.Add(Me.App_Download5)
        Me.Apps_Page.Controls.Add(Me.App_Download4)
        Me.Apps_Page.Controls.Add(Me.App_Label6)
        Me.Apps_Page.Controls.Add(Me.App_Label5)
        Me.Apps_Page.Controls.Add(Me.App_Label4)
        Me.Apps_Page.Controls.Add(Me.App_Download3)
        Me.Apps_Page.Controls.Add(Me.App_Download2)
        Me.Apps_Page.Controls.Add(Me.App_Download1)
        Me.Apps_Page.Controls.Add(Me.App_Label3)
        Me.Apps_Page.Controls.Add(Me.App_Label2)
        Me.Apps_Page.Controls.Add(Me.App_Box2)
        Me.Apps_Page.Controls.Add(Me.App_Label1)
        Me.Apps_Page.Controls.Add(Me.App_Box1)
        Me.Apps_Page.Location = New System.Drawing.Point(4, 22)
        Me.Apps_Page.Name = "Apps_Page"
        Me.Apps_Page.Padding = New System.Windows.Forms.Padding(3)
        Me.Apps_Page.Size = New System.Drawing.Size(825, 692)
        Me.Apps_Page.TabIndex = 1
        Me.Apps_Page.Text = "TabPage2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 825)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 184
        '
        'App_Box21
        '
        Me.App_Box21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box21.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box21.ErrorImage = My.Resources.Resources.icon
        Me.App_Box21.InitialImage = My.Resources.Resources.icon
        Me.App_Box21.Location = New System.Drawing.Point(520, 741)
        Me.App_Box21.Name = "App_Box21"
        Me.App_Box21.Size = New System.Drawing.Size(64, 64)
        Me.App_Box21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box21.TabIndex = 183
        Me.App_Box21.TabStop = False
        Me.App_Box21.Visible = False
        '
        'App_Box19
        '
        Me.App_Box19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box19.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box19.ErrorImage = My.Resources.Resources.icon
        Me.App_Box19.InitialImage = My.Resources.Resources.icon
        Me.App_Box19.Location = New System.Drawing.Point(68, 741)
        Me.App_Box19.Name = "App_Box19"
        Me.App_Box19.Size = New System.Drawing.Size(64, 64)
        Me.App_Box19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box19.TabIndex = 182
        Me.App_Box19.TabStop = False
        Me.App_Box19.Visible = False
        '
        'App_Box20
        '
        Me.App_Box20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box20.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box20.ErrorImage = My.Resources.Resources.icon
        Me.App_Box20.InitialImage = My.Resources.Resources.icon
        Me.App_Box20.Location = New System.Drawing.Point(294, 741)
        Me.App_Box20.Name = "App_Box20"
        Me.App_Box20.Size = New System.Drawing.Size(64, 64)
        Me.App_Box20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box20.TabIndex = 181
        Me.App_Box20.TabStop = False
        Me.App_Box20.Visible = False
        '
        'App_Download21
        '
        Me.App_Download21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download21.Location = New System.Drawing.Point(590, 784)
        Me.App_Download21.Name = "App_Download21"
        Me.App_Download21.Size = New System.Drawing.Size(75, 21)
        Me.App_Download21.TabIndex = 180
        Me.App_Download21.Text = "Download"
        Me.App_Download21.UseVisualStyleBackColor = True
        Me.App_Download21.Visible = False
        '
        'App_Download20
        '
        Me.App_Download20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download20.Location = New System.Drawing.Point(364, 784)
        Me.App_Download20.Name = "App_Download20"
        Me.App_Download20.Size = New System.Drawing.Size(75, 21)
        Me.App_Download20.TabIndex = 179
        Me.App_Download20.Text = "Download"
        Me.App_Download20.UseVisualStyleBackColor = True
        Me.App_Download20.Visible = False
        '
        'App_Download19
        '
        Me.App_Download19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download19.Location = New System.Drawing.Point(138, 784)
        Me.App_Download19.Name = "App_Download19"
        Me.App_Download19.Size = New System.Drawing.Size(75, 21)
        Me.App_Download19.TabIndex = 178
        Me.App_Download19.Text = "Download"
        Me.App_Download19.UseVisualStyleBackColor = True
        Me.App_Download19.Visible = False
        '
        'App_Label21
        '
        Me.App_Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label21.AutoSize = True
        Me.App_Label21.BackColor = System.Drawing.Color.Transparent
        Me.App_Label21.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label21.ForeColor = System.Drawing.Color.Black
        Me.App_Label21.Location = New System.Drawing.Point(590, 741)
        Me.App_Label21.Name = "App_Label21"
        Me.App_Label21.Size = New System.Drawing.Size(150, 18)
        Me.App_Label21.TabIndex = 176
        Me.App_Label21.Text = "#MyAPPSuggest3"
        Me.App_Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.App_Label21.Visible = False
        '
        'App_Label20
        '
        Me.App_Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label20.AutoSize = True
        Me.App_Label20.BackColor = System.Drawing.Color.Transparent
        Me.App_Label20.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label20.ForeColor = System.Drawing.Color.Black
        Me.App_Label20.Location = New System.Drawing.Point(364, 741)
        Me.App_Label20.Name = "App_Label20"
        Me.App_Label20.Size = New System.Drawing.Size(150, 18)
        Me.App_Label20.TabIndex = 174
        Me.App_Label20.Text = "#MyAPPSuggest2"
        Me.App_Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.App_Label20.Visible = False
        '
        'App_Label19
        '
        Me.App_Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label19.AutoSize = True
        Me.App_Label19.BackColor = System.Drawing.Color.Transparent
        Me.App_Label19.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label19.ForeColor = System.Drawing.Color.Black
        Me.App_Label19.Location = New System.Drawing.Point(138, 741)
        Me.App_Label19.Name = "App_Label19"
        Me.App_Label19.Size = New System.Drawing.Size(150, 18)
        Me.App_Label19.TabIndex = 172
        Me.App_Label19.Text = "#MyAPPSuggest1"
        Me.App_Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.App_Label19.Visible = False
        '
        'App_Box18
        '
        Me.App_Box18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box18.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box18.ErrorImage = My.Resources.Resources.icon
        Me.App_Box18.InitialImage = My.Resources.Resources.icon
        Me.App_Box18.Location = New System.Drawing.Point(520, 629)
        Me.App_Box18.Name = "App_Box18"
        Me.App_Box18.Size = New System.Drawing.Size(64, 64)
        Me.App_Box18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box18.TabIndex = 171
        Me.App_Box18.TabStop = False
        Me.App_Box18.Visible = False
        '
        'App_Box16
        '
        Me.App_Box16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box16.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box16.ErrorImage = My.Resources.Resources.icon
        Me.App_Box16.InitialImage = My.Resources.Resources.icon
        Me.App_Box16.Location = New System.Drawing.Point(68, 629)
        Me.App_Box16.Name = "App_Box16"
        Me.App_Box16.Size = New System.Drawing.Size(64, 64)
        Me.App_Box16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box16.TabIndex = 170
        Me.App_Box16.TabStop = False
        Me.App_Box16.Visible = False
        '
        'App_Box17
        '
        Me.App_Box17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box17.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box17.ErrorImage = My.Resources.Resources.icon
        Me.App_Box17.InitialImage = My.Resources.Resources.icon
        Me.App_Box17.Location = New System.Drawing.Point(294, 629)
        Me.App_Box17.Name = "App_Box17"
        Me.App_Box17.Size = New System.Drawing.Size(64, 64)
        Me.App_Box17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box17.TabIndex = 169
        Me.App_Box17.TabStop = False
        Me.App_Box17.Visible = False
        '
        'App_Box13
        '
        Me.App_Box13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box13.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box13.ErrorImage = My.Resources.Resources.icon
        Me.App_Box13.InitialImage = My.Resources.Resources.icon
        Me.App_Box13.Location = New System.Drawing.Point(68, 511)
        Me.App_Box13.Name = "App_Box13"
        Me.App_Box13.Size = New System.Drawing.Size(64, 64)
        Me.App_Box13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box13.TabIndex = 168
        Me.App_Box13.TabStop = False
        '
        'App_Box14
        '
        Me.App_Box14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box14.ErrorImage = My.Resources.Resources.icon
        Me.App_Box14.InitialImage = My.Resources.Resources.icon
        Me.App_Box14.Location = New System.Drawing.Point(294, 511)
        Me.App_Box14.Name = "App_Box14"
        Me.App_Box14.Size = New System.Drawing.Size(64, 64)
        Me.App_Box14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box14.TabIndex = 167
        Me.App_Box14.TabStop = False
        '
        'App_Box15
        '
        Me.App_Box15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box15.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box15.ErrorImage = My.Resources.Resources.icon
        Me.App_Box15.InitialImage = My.Resources.Resources.icon
        Me.App_Box15.Location = New System.Drawing.Point(520, 511)
        Me.App_Box15.Name = "App_Box15"
        Me.App_Box15.Size = New System.Drawing.Size(64, 64)
        Me.App_Box15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box15.TabIndex = 166
        Me.App_Box15.TabStop = False
        '
        'App_Box12
        '
        Me.App_Box12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box12.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box12.ErrorImage = My.Resources.Resources.icon
        Me.App_Box12.InitialImage = My.Resources.Resources.icon
        Me.App_Box12.Location = New System.Drawing.Point(520, 389)
        Me.App_Box12.Name = "App_Box12"
        Me.App_Box12.Size = New System.Drawing.Size(64, 64)
        Me.App_Box12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box12.TabIndex = 165
        Me.App_Box12.TabStop = False
        '
        'App_Box10
        '
        Me.App_Box10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box10.ErrorImage = My.Resources.Resources.icon
        Me.App_Box10.InitialImage = My.Resources.Resources.icon
        Me.App_Box10.Location = New System.Drawing.Point(68, 389)
        Me.App_Box10.Name = "App_Box10"
        Me.App_Box10.Size = New System.Drawing.Size(64, 64)
        Me.App_Box10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box10.TabIndex = 164
        Me.App_Box10.TabStop = False
        '
        'App_Box11
        '
        Me.App_Box11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box11.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box11.ErrorImage = My.Resources.Resources.icon
        Me.App_Box11.InitialImage = My.Resources.Resources.icon
        Me.App_Box11.Location = New System.Drawing.Point(294, 389)
        Me.App_Box11.Name = "App_Box11"
        Me.App_Box11.Size = New System.Drawing.Size(64, 64)
        Me.App_Box11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box11.TabIndex = 163
        Me.App_Box11.TabStop = False
        '
        'App_Box9
        '
        Me.App_Box9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box9.ErrorImage = My.Resources.Resources.icon
        Me.App_Box9.InitialImage = My.Resources.Resources.icon
        Me.App_Box9.Location = New System.Drawing.Point(520, 269)
        Me.App_Box9.Name = "App_Box9"
        Me.App_Box9.Size = New System.Drawing.Size(64, 64)
        Me.App_Box9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box9.TabIndex = 162
        Me.App_Box9.TabStop = False
        '
        'App_Box8
        '
        Me.App_Box8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box8.ErrorImage = My.Resources.Resources.icon
        Me.App_Box8.InitialImage = My.Resources.Resources.icon
        Me.App_Box8.Location = New System.Drawing.Point(294, 269)
        Me.App_Box8.Name = "App_Box8"
        Me.App_Box8.Size = New System.Drawing.Size(64, 64)
        Me.App_Box8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box8.TabIndex = 161
        Me.App_Box8.TabStop = False
        '
        'App_Box7
        '
        Me.App_Box7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box7.ErrorImage = My.Resources.Resources.icon
        Me.App_Box7.InitialImage = My.Resources.Resources.icon
        Me.App_Box7.Location = New System.Drawing.Point(68, 269)
        Me.App_Box7.Name = "App_Box7"
        Me.App_Box7.Size = New System.Drawing.Size(64, 64)
        Me.App_Box7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box7.TabIndex = 160
        Me.App_Box7.TabStop = False
        '
        'App_Box6
        '
        Me.App_Box6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box6.ErrorImage = My.Resources.Resources.icon
        Me.App_Box6.InitialImage = My.Resources.Resources.icon
        Me.App_Box6.Location = New System.Drawing.Point(520, 148)
        Me.App_Box6.Name = "App_Box6"
        Me.App_Box6.Size = New System.Drawing.Size(64, 64)
        Me.App_Box6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box6.TabIndex = 159
        Me.App_Box6.TabStop = False
        '
        'App_Box5
        '
        Me.App_Box5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box5.ErrorImage = My.Resources.Resources.icon
        Me.App_Box5.InitialImage = My.Resources.Resources.icon
        Me.App_Box5.Location = New System.Drawing.Point(294, 148)
        Me.App_Box5.Name = "App_Box5"
        Me.App_Box5.Size = New System.Drawing.Size(64, 64)
        Me.App_Box5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box5.TabIndex = 158
        Me.App_Box5.TabStop = False
        '
        'App_Box4
        '
        Me.App_Box4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box4.ErrorImage = My.Resources.Resources.icon
        Me.App_Box4.InitialImage = My.Resources.Resources.icon
        Me.App_Box4.Location = New System.Drawing.Point(68, 148)
        Me.App_Box4.Name = "App_Box4"
        Me.App_Box4.Size = New System.Drawing.Size(64, 64)
        Me.App_Box4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box4.TabIndex = 157
        Me.App_Box4.TabStop = False
        '
        'App_Box3
        '
        Me.App_Box3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box3.ErrorImage = My.Resources.Resources.icon
        Me.App_Box3.InitialImage = My.Resources.Resources.icon
        Me.App_Box3.Location = New System.Drawing.Point(520, 28)
        Me.App_Box3.Name = "App_Box3"
        Me.App_Box3.Size = New System.Drawing.Size(64, 64)
        Me.App_Box3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box3.TabIndex = 156
        Me.App_Box3.TabStop = False
        '
        'App_Download18
        '
        Me.App_Download18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download18.Location = New System.Drawing.Point(590, 672)
        Me.App_Download18.Name = "App_Download18"
        Me.App_Download18.Size = New System.Drawing.Size(75, 21)
        Me.App_Download18.TabIndex = 140
        Me.App_Download18.Text = "Download"
        Me.App_Download18.UseVisualStyleBackColor = True
        Me.App_Download18.Visible = False
        '
        'App_Download17
        '
        Me.App_Download17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download17.Location = New System.Drawing.Point(364, 672)
        Me.App_Download17.Name = "App_Download17"
        Me.App_Download17.Size = New System.Drawing.Size(75, 21)
        Me.App_Download17.TabIndex = 139
        Me.App_Download17.Text = "Download"
        Me.App_Download17.UseVisualStyleBackColor = True
        Me.App_Download17.Visible = False
        '
        'App_Download16
        '
        Me.App_Download16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download16.Location = New System.Drawing.Point(138, 672)
        Me.App_Download16.Name = "App_Download16"
        Me.App_Download16.Size = New System.Drawing.Size(75, 21)
        Me.App_Download16.TabIndex = 138
        Me.App_Download16.Text = "Download"
        Me.App_Download16.UseVisualStyleBackColor = True
        Me.App_Download16.Visible = False
        '
        'App_Label18
        '
        Me.App_Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label18.AutoSize = True
        Me.App_Label18.BackColor = System.Drawing.Color.Transparent
        Me.App_Label18.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label18.ForeColor = System.Drawing.Color.Black
        Me.App_Label18.Location = New System.Drawing.Point(590, 629)
        Me.App_Label18.Name = "App_Label18"
        Me.App_Label18.Size = New System.Drawing.Size(150, 18)
        Me.App_Label18.TabIndex = 136
        Me.App_Label18.Text = "#MyAPPSuggest3"
        Me.App_Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.App_Label18.Visible = False
        '
        'App_Label17
        '
        Me.App_Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label17.AutoSize = True
        Me.App_Label17.BackColor = System.Drawing.Color.Transparent
        Me.App_Label17.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label17.ForeColor = System.Drawing.Color.Black
        Me.App_Label17.Location = New System.Drawing.Point(364, 629)
        Me.App_Label17.Name = "App_Label17"
        Me.App_Label17.Size = New System.Drawing.Size(150, 18)
        Me.App_Label17.TabIndex = 133
        Me.App_Label17.Text = "#MyAPPSuggest2"
        Me.App_Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.App_Label17.Visible = False
        '
        'App_Label16
        '
        Me.App_Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label16.AutoSize = True
        Me.App_Label16.BackColor = System.Drawing.Color.Transparent
        Me.App_Label16.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label16.ForeColor = System.Drawing.Color.Black
        Me.App_Label16.Location = New System.Drawing.Point(138, 629)
        Me.App_Label16.Name = "App_Label16"
        Me.App_Label16.Size = New System.Drawing.Size(150, 18)
        Me.App_Label16.TabIndex = 130
        Me.App_Label16.Text = "#MyAPPSuggest1"
        Me.App_Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.App_Label16.Visible = False
        '
        'App_Download15
        '
        Me.App_Download15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download15.Location = New System.Drawing.Point(590, 554)
        Me.App_Download15.Name = "App_Download15"
        Me.App_Download15.Size = New System.Drawing.Size(75, 21)
        Me.App_Download15.TabIndex = 128
        Me.App_Download15.Text = "Download"
        Me.App_Download15.UseVisualStyleBackColor = True
        '
        'App_Download14
        '
        Me.App_Download14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download14.Location = New System.Drawing.Point(364, 554)
        Me.App_Download14.Name = "App_Download14"
        Me.App_Download14.Size = New System.Drawing.Size(75, 21)
        Me.App_Download14.TabIndex = 127
        Me.App_Download14.Text = "Download"
        Me.App_Download14.UseVisualStyleBackColor = True
        '
        'App_Download13
        '
        Me.App_Download13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download13.Location = New System.Drawing.Point(138, 554)
        Me.App_Download13.Name = "App_Download13"
        Me.App_Download13.Size = New System.Drawing.Size(75, 21)
        Me.App_Download13.TabIndex = 126
        Me.App_Download13.Text = "Download"
        Me.App_Download13.UseVisualStyleBackColor = True
        '
        'App_Label15
        '
        Me.App_Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label15.AutoSize = True
        Me.App_Label15.BackColor = System.Drawing.Color.Transparent
        Me.App_Label15.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label15.ForeColor = System.Drawing.Color.Black
        Me.App_Label15.Location = New System.Drawing.Point(590, 511)
        Me.App_Label15.Name = "App_Label15"
        Me.App_Label15.Size = New System.Drawing.Size(21, 18)
        Me.App_Label15.TabIndex = 124
        Me.App_Label15.Text = "<"
        Me.App_Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label14
        '
        Me.App_Label14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label14.AutoSize = True
        Me.App_Label14.BackColor = System.Drawing.Color.Transparent
        Me.App_Label14.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label14.ForeColor = System.Drawing.Color.Black
        Me.App_Label14.Location = New System.Drawing.Point(364, 511)
        Me.App_Label14.Name = "App_Label14"
        Me.App_Label14.Size = New System.Drawing.Size(150, 18)
        Me.App_Label14.TabIndex = 121
        Me.App_Label14.Text = "#MyAPPSuggest2"
        Me.App_Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label13
        '
        Me.App_Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label13.AutoSize = True
        Me.App_Label13.BackColor = System.Drawing.Color.Transparent
        Me.App_Label13.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label13.ForeColor = System.Drawing.Color.Black
        Me.App_Label13.Location = New System.Drawing.Point(138, 511)
        Me.App_Label13.Name = "App_Label13"
        Me.App_Label13.Size = New System.Drawing.Size(150, 18)
        Me.App_Label13.TabIndex = 118
        Me.App_Label13.Text = "#MyAPPSuggest1"
        Me.App_Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Download12
        '
        Me.App_Download12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download12.Location = New System.Drawing.Point(590, 432)
        Me.App_Download12.Name = "App_Download12"
        Me.App_Download12.Size = New System.Drawing.Size(75, 21)
        Me.App_Download12.TabIndex = 116
        Me.App_Download12.Text = "Download"
        Me.App_Download12.UseVisualStyleBackColor = True
        '
        'App_Download11
        '
        Me.App_Download11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download11.Location = New System.Drawing.Point(364, 432)
        Me.App_Download11.Name = "App_Download11"
        Me.App_Download11.Size = New System.Drawing.Size(75, 21)
        Me.App_Download11.TabIndex = 115
        Me.App_Download11.Text = "Download"
        Me.App_Download11.UseVisualStyleBackColor = True
        '
        'App_Download10
        '
        Me.App_Download10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download10.Location = New System.Drawing.Point(138, 432)
        Me.App_Download10.Name = "App_Download10"
        Me.App_Download10.Size = New System.Drawing.Size(75, 21)
        Me.App_Download10.TabIndex = 114
        Me.App_Download10.Text = "Download"
        Me.App_Download10.UseVisualStyleBackColor = True
        '
        'App_Label12
        '
        Me.App_Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label12.AutoSize = True
        Me.App_Label12.BackColor = System.Drawing.Color.Transparent
        Me.App_Label12.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label12.ForeColor = System.Drawing.Color.Black
        Me.App_Label12.Location = New System.Drawing.Point(590, 389)
        Me.App_Label12.Name = "App_Label12"
        Me.App_Label12.Size = New System.Drawing.Size(150, 18)
        Me.App_Label12.TabIndex = 112
        Me.App_Label12.Text = "#MyAPPSuggest3"
        Me.App_Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label11
        '
        Me.App_Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label11.AutoSize = True
        Me.App_Label11.BackColor = System.Drawing.Color.Transparent
        Me.App_Label11.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label11.ForeColor = System.Drawing.Color.Black
        Me.App_Label11.Location = New System.Drawing.Point(364, 389)
        Me.App_Label11.Name = "App_Label11"
        Me.App_Label11.Size = New System.Drawing.Size(150, 18)
        Me.App_Label11.TabIndex = 109
        Me.App_Label11.Text = "#MyAPPSuggest2"
        Me.App_Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label10
        '
        Me.App_Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label10.AutoSize = True
        Me.App_Label10.BackColor = System.Drawing.Color.Transparent
        Me.App_Label10.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label10.ForeColor = System.Drawing.Color.Black
        Me.App_Label10.Location = New System.Drawing.Point(138, 389)
        Me.App_Label10.Name = "App_Label10"
        Me.App_Label10.Size = New System.Drawing.Size(150, 18)
        Me.App_Label10.TabIndex = 106
        Me.App_Label10.Text = "#MyAPPSuggest1"
        Me.App_Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Download9
        '
        Me.App_Download9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download9.Location = New System.Drawing.Point(590, 312)
        Me.App_Download9.Name = "App_Download9"
        Me.App_Download9.Size = New System.Drawing.Size(75, 21)
        Me.App_Download9.TabIndex = 104
        Me.App_Download9.Text = "Download"
        Me.App_Download9.UseVisualStyleBackColor = True
        '
        'App_Download8
        '
        Me.App_Download8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download8.Location = New System.Drawing.Point(364, 312)
        Me.App_Download8.Name = "App_Download8"
        Me.App_Download8.Size = New System.Drawing.Size(75, 21)
        Me.App_Download8.TabIndex = 103
        Me.App_Download8.Text = "Download"
        Me.App_Download8.UseVisualStyleBackColor = True
        '
        'App_Download7
        '
        Me.App_Download7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download7.Location = New System.Drawing.Point(138, 312)
        Me.App_Download7.Name = "App_Download7"
        Me.App_Download7.Size = New System.Drawing.Size(75, 21)
        Me.App_Download7.TabIndex = 102
        Me.App_Download7.Text = "Download"
        Me.App_Download7.UseVisualStyleBackColor = True
        '
        'App_Label9
        '
        Me.App_Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label9.AutoSize = True
        Me.App_Label9.BackColor = System.Drawing.Color.Transparent
        Me.App_Label9.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label9.ForeColor = System.Drawing.Color.Black
        Me.App_Label9.Location = New System.Drawing.Point(590, 269)
        Me.App_Label9.Name = "App_Label9"
        Me.App_Label9.Size = New System.Drawing.Size(150, 18)
        Me.App_Label9.TabIndex = 100
        Me.App_Label9.Text = "#MyAPPSuggest3"
        Me.App_Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label8
        '
        Me.App_Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label8.AutoSize = True
        Me.App_Label8.BackColor = System.Drawing.Color.Transparent
        Me.App_Label8.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label8.ForeColor = System.Drawing.Color.Black
        Me.App_Label8.Location = New System.Drawing.Point(364, 269)
        Me.App_Label8.Name = "App_Label8"
        Me.App_Label8.Size = New System.Drawing.Size(150, 18)
        Me.App_Label8.TabIndex = 97
        Me.App_Label8.Text = "#MyAPPSuggest2"
        Me.App_Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label7
        '
        Me.App_Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label7.AutoSize = True
        Me.App_Label7.BackColor = System.Drawing.Color.Transparent
        Me.App_Label7.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label7.ForeColor = System.Drawing.Color.Black
        Me.App_Label7.Location = New System.Drawing.Point(138, 269)
        Me.App_Label7.Name = "App_Label7"
        Me.App_Label7.Size = New System.Drawing.Size(150, 18)
        Me.App_Label7.TabIndex = 94
        Me.App_Label7.Text = "#MyAPPSuggest1"
        Me.App_Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Download6
        '
        Me.App_Download6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download6.Location = New System.Drawing.Point(590, 191)
        Me.App_Download6.Name = "App_Download6"
        Me.App_Download6.Size = New System.Drawing.Size(75, 21)
        Me.App_Download6.TabIndex = 92
        Me.App_Download6.Text = "Download"
        Me.App_Download6.UseVisualStyleBackColor = True
        '
        'App_Download5
        '
        Me.App_Download5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download5.Location = New System.Drawing.Point(364, 191)
        Me.App_Download5.Name = "App_Download5"
        Me.App_Download5.Size = New System.Drawing.Size(75, 21)
        Me.App_Download5.TabIndex = 91
        Me.App_Download5.Text = "Download"
        Me.App_Download5.UseVisualStyleBackColor = True
        '
        'App_Download4
        '
        Me.App_Download4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download4.Location = New System.Drawing.Point(138, 191)
        Me.App_Download4.Name = "App_Download4"
        Me.App_Download4.Size = New System.Drawing.Size(75, 21)
        Me.App_Download4.TabIndex = 90
        Me.App_Download4.Text = "Download"
        Me.App_Download4.UseVisualStyleBackColor = True
        '
        'App_Label6
        '
        Me.App_Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label6.AutoSize = True
        Me.App_Label6.BackColor = System.Drawing.Color.Transparent
        Me.App_Label6.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label6.ForeColor = System.Drawing.Color.Black
        Me.App_Label6.Location = New System.Drawing.Point(590, 148)
        Me.App_Label6.Name = "App_Label6"
        Me.App_Label6.Size = New System.Drawing.Size(150, 18)
        Me.App_Label6.TabIndex = 88
        Me.App_Label6.Text = "#MyAPPSuggest3"
        Me.App_Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label5
        '
        Me.App_Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label5.AutoSize = True
        Me.App_Label5.BackColor = System.Drawing.Color.Transparent
        Me.App_Label5.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label5.ForeColor = System.Drawing.Color.Black
        Me.App_Label5.Location = New System.Drawing.Point(364, 148)
        Me.App_Label5.Name = "App_Label5"
        Me.App_Label5.Size = New System.Drawing.Size(150, 18)
        Me.App_Label5.TabIndex = 85
        Me.App_Label5.Text = "#MyAPPSuggest2"
        Me.App_Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label4
        '
        Me.App_Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label4.AutoSize = True
        Me.App_Label4.BackColor = System.Drawing.Color.Transparent
        Me.App_Label4.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label4.ForeColor = System.Drawing.Color.Black
        Me.App_Label4.Location = New System.Drawing.Point(138, 148)
        Me.App_Label4.Name = "App_Label4"
        Me.App_Label4.Size = New System.Drawing.Size(150, 18)
        Me.App_Label4.TabIndex = 82
        Me.App_Label4.Text = "#MyAPPSuggest1"
        Me.App_Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Download3
        '
        Me.App_Download3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download3.Location = New System.Drawing.Point(590, 71)
        Me.App_Download3.Name = "App_Download3"
        Me.App_Download3.Size = New System.Drawing.Size(75, 21)
        Me.App_Download3.TabIndex = 80
        Me.App_Download3.Text = "Download"
        Me.App_Download3.UseVisualStyleBackColor = True
        '
        'App_Download2
        '
        Me.App_Download2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download2.Location = New System.Drawing.Point(364, 71)
        Me.App_Download2.Name = "App_Download2"
        Me.App_Download2.Size = New System.Drawing.Size(75, 21)
        Me.App_Download2.TabIndex = 79
        Me.App_Download2.Text = "Download"
        Me.App_Download2.UseVisualStyleBackColor = True
        '
        'App_Download1
        '
        Me.App_Download1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Download1.Location = New System.Drawing.Point(138, 71)
        Me.App_Download1.Name = "App_Download1"
        Me.App_Download1.Size = New System.Drawing.Size(75, 21)
        Me.App_Download1.TabIndex = 78
        Me.App_Download1.Text = "Download"
        Me.App_Download1.UseVisualStyleBackColor = True
        '
        'App_Label3
        '
        Me.App_Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label3.AutoSize = True
        Me.App_Label3.BackColor = System.Drawing.Color.Transparent
        Me.App_Label3.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label3.ForeColor = System.Drawing.Color.Black
        Me.App_Label3.Location = New System.Drawing.Point(590, 28)
        Me.App_Label3.Name = "App_Label3"
        Me.App_Label3.Size = New System.Drawing.Size(150, 18)
        Me.App_Label3.TabIndex = 76
        Me.App_Label3.Text = "#MyAPPSuggest3"
        Me.App_Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Label2
        '
        Me.App_Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label2.AutoSize = True
        Me.App_Label2.BackColor = System.Drawing.Color.Transparent
        Me.App_Label2.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label2.ForeColor = System.Drawing.Color.Black
        Me.App_Label2.Location = New System.Drawing.Point(364, 28)
        Me.App_Label2.Name = "App_Label2"
        Me.App_Label2.Size = New System.Drawing.Size(150, 18)
        Me.App_Label2.TabIndex = 73
        Me.App_Label2.Text = "#MyAPPSuggest2"
        Me.App_Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Box2
        '
        Me.App_Box2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box2.ErrorImage = My.Resources.Resources.icon
        Me.App_Box2.InitialImage = My.Resources.Resources.icon
        Me.App_Box2.Location = New System.Drawing.Point(294, 28)
        Me.App_Box2.Name = "App_Box2"
        Me.App_Box2.Size = New System.Drawing.Size(64, 64)
        Me.App_Box2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box2.TabIndex = 72
        Me.App_Box2.TabStop = False
        '
        'App_Label1
        '
        Me.App_Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Label1.AutoSize = True
        Me.App_Label1.BackColor = System.Drawing.Color.Transparent
        Me.App_Label1.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.App_Label1.ForeColor = System.Drawing.Color.Black
        Me.App_Label1.Location = New System.Drawing.Point(138, 28)
        Me.App_Label1.Name = "App_Label1"
        Me.App_Label1.Size = New System.Drawing.Size(150, 18)
        Me.App_Label1.TabIndex = 70
        Me.App_Label1.Text = "#MyAPPSuggest1"
        Me.App_Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'App_Box1
        '
        Me.App_Box1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.App_Box1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.App_Box1.ErrorImage = My.Resources.Resources.icon
        Me.App_Box1.InitialImage = My.Resources.Resources.icon
        Me.App_Box1.Location = New System.Drawing.Point(68, 28)
        Me.App_Box1.Name = "App_Box1"
        Me.App_Box1.Size = New System.Drawing.Size(64, 64)
        Me.App_Box1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.App_Box1.TabIndex = 69
        Me.App_Box1.TabStop = False
        '
        'Updates_Page
        '
        Me.Updates_Page.AutoScroll = True
        Me.Updates_Page.BackColor = System.Drawing.Color.White
        Me.Updates_Page.Controls.Add(Me.UpdateBox14)
        Me.Updates_Page.Controls.Add(Me.Update_Download14)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel14)
        Me.Updates_Page.Controls.Add(Me.Label5)
        Me.Updates_Page.Controls.Add(Me.UpdateBox13)
        Me.Updates_Page.Controls.Add(Me.Update_Download13)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel13)
        Me.Updates_Page.Controls.Add(Me.UpdateBox12)
        Me.Updates_Page.Controls.Add(Me.Update_Download12)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel12)
        Me.Updates_Page.Controls.Add(Me.Separator_12)
        Me.Updates_Page.Controls.Add(Me.UpdateBox11)
        Me.Updates_Page.Controls.Add(Me.Update_Download11)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel11)
        Me.Updates_Page.Controls.Add(Me.Separator_11)
        Me.Updates_Page.Controls.Add(Me.Label2)
        Me.Updates_Page.Controls.Add(Me.UpdateBox7)
        Me.Updates_Page.Controls.Add(Me.UpdateBox6)
        Me.Updates_Page.Controls.Add(Me.UpdateBox5)
        Me.Updates_Page.Controls.Add(Me.UpdateBox4)
        Me.Updates_Page.Controls.Add(Me.UpdateBox3)
        Me.Updates_Page.Controls.Add(Me.UpdateBox2)
        Me.Updates_Page.Controls.Add(Me.UpdateBox10)
        Me.Updates_Page.Controls.Add(Me.Update_Download10)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel10)
        Me.Updates_Page.Controls.Add(Me.Separator_10)
        Me.Updates_Page.Controls.Add(Me.UpdateBox9)
        Me.Updates_Page.Controls.Add(Me.Update_Download9)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel9)
        Me.Updates_Page.Controls.Add(Me.UpdateBox8)
        Me.Updates_Page.Controls.Add(Me.Update_Download8)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel8)
        Me.Updates_Page.Controls.Add(Me.Separator_9)
        Me.Updates_Page.Controls.Add(Me.Update_Download7)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel7)
        Me.Updates_Page.Controls.Add(Me.Separator_8)
        Me.Updates_Page.Controls.Add(Me.Update_Download6)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel6)
        Me.Updates_Page.Controls.Add(Me.Separator_6)
        Me.Updates_Page.Controls.Add(Me.Update_Download5)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel5)
        Me.Updates_Page.Controls.Add(Me.Separator_5)
        Me.Updates_Page.Controls.Add(Me.Update_Download4)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel4)
        Me.Updates_Page.Controls.Add(Me.Separator_4)
        Me.Updates_Page.Controls.Add(Me.Update_Download3)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel3)
        Me.Updates_Page.Controls.Add(Me.Separator_3)
        Me.Updates_Page.Controls.Add(Me.Update_Download2)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel2)
        Me.Updates_Page.Controls.Add(Me.Separator_2)
        Me.Updates_Page.Controls.Add(Me.UpdateBox_1)
        Me.Updates_Page.Controls.Add(Me.Update_Download1)
        Me.Updates_Page.Controls.Add(Me.UpdateLabel1)
        Me.Updates_Page.Controls.Add(Me.Separator_1)
        Me.Updates_Page.Controls.Add(Me.Label8)
        Me.Updates_Page.Location = New System.Drawing.Point(4, 22)
        Me.Updates_Page.Name = "Updates_Page"
        Me.Updates_Page.Padding = New System.Windows.Forms.Padding(3)
        Me.Updates_Page.Size = New System.Drawing.Size(825, 692)
        Me.Updates_Page.TabIndex = 2
        Me.Updates_Page.Text = "TabPage3"
        '
        'UpdateBox14
        '
        Me.UpdateBox14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox14.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox14.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox14.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox14.Location = New System.Drawing.Point(-12, 1280)
        Me.UpdateBox14.Name = "UpdateBox14"
        Me.UpdateBox14.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox14.TabIndex = 258
        Me.UpdateBox14.TabStop = False
        '
        'Update_Download14
        '
        Me.Update_Download14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download14.Location = New System.Drawing.Point(58, 1323)
        Me.Update_Download14.Name = "Update_Download14"
        Me.Update_Download14.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download14.TabIndex = 257
        Me.Update_Download14.Text = "Download"
        Me.Update_Download14.UseVisualStyleBackColor = True
        '
        'UpdateLabel14
        '
        Me.UpdateLabel14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel14.AutoSize = True
        Me.UpdateLabel14.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel14.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel14.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel14.Location = New System.Drawing.Point(58, 1280)
        Me.UpdateLabel14.Name = "UpdateLabel14"
        Me.UpdateLabel14.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel14.TabIndex = 256
        Me.UpdateLabel14.Text = "#MyAPPSuggest1"
        Me.UpdateLabel14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Location = New System.Drawing.Point(-39, 1248)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(835, 13)
        Me.Label5.TabIndex = 255
        Me.Label5.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'UpdateBox13
        '
        Me.UpdateBox13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox13.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox13.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox13.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox13.Location = New System.Drawing.Point(-13, 1181)
        Me.UpdateBox13.Name = "UpdateBox13"
        Me.UpdateBox13.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox13.TabIndex = 254
        Me.UpdateBox13.TabStop = False
        '
        'Update_Download13
        '
        Me.Update_Download13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download13.Location = New System.Drawing.Point(57, 1224)
        Me.Update_Download13.Name = "Update_Download13"
        Me.Update_Download13.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download13.TabIndex = 253
        Me.Update_Download13.Text = "Download"
        Me.Update_Download13.UseVisualStyleBackColor = True
        '
        'UpdateLabel13
        '
        Me.UpdateLabel13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel13.AutoSize = True
        Me.UpdateLabel13.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel13.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel13.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel13.Location = New System.Drawing.Point(57, 1181)
        Me.UpdateLabel13.Name = "UpdateLabel13"
        Me.UpdateLabel13.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel13.TabIndex = 252
        Me.UpdateLabel13.Text = "#MyAPPSuggest1"
        Me.UpdateLabel13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UpdateBox12
        '
        Me.UpdateBox12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox12.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox12.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox12.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox12.Location = New System.Drawing.Point(-12, 1083)
        Me.UpdateBox12.Name = "UpdateBox12"
        Me.UpdateBox12.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox12.TabIndex = 250
        Me.UpdateBox12.TabStop = False
        '
        'Update_Download12
        '
        Me.Update_Download12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download12.Location = New System.Drawing.Point(58, 1126)
        Me.Update_Download12.Name = "Update_Download12"
        Me.Update_Download12.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download12.TabIndex = 249
        Me.Update_Download12.Text = "Download"
        Me.Update_Download12.UseVisualStyleBackColor = True
        '
        'UpdateLabel12
        '
        Me.UpdateLabel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel12.AutoSize = True
        Me.UpdateLabel12.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel12.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel12.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel12.Location = New System.Drawing.Point(58, 1083)
        Me.UpdateLabel12.Name = "UpdateLabel12"
        Me.UpdateLabel12.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel12.TabIndex = 248
        Me.UpdateLabel12.Text = "#MyAPPSuggest1"
        Me.UpdateLabel12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_12
        '
        Me.Separator_12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_12.AutoSize = True
        Me.Separator_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_12.Location = New System.Drawing.Point(-39, 1051)
        Me.Separator_12.Name = "Separator_12"
        Me.Separator_12.Size = New System.Drawing.Size(835, 13)
        Me.Separator_12.TabIndex = 247
        Me.Separator_12.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'UpdateBox11
        '
        Me.UpdateBox11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox11.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox11.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox11.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox11.Location = New System.Drawing.Point(-13, 984)
        Me.UpdateBox11.Name = "UpdateBox11"
        Me.UpdateBox11.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox11.TabIndex = 246
        Me.UpdateBox11.TabStop = False
        '
        'Update_Download11
        '
        Me.Update_Download11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download11.Location = New System.Drawing.Point(57, 1027)
        Me.Update_Download11.Name = "Update_Download11"
        Me.Update_Download11.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download11.TabIndex = 245
        Me.Update_Download11.Text = "Download"
        Me.Update_Download11.UseVisualStyleBackColor = True
        '
        'UpdateLabel11
        '
        Me.UpdateLabel11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel11.AutoSize = True
        Me.UpdateLabel11.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel11.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel11.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel11.Location = New System.Drawing.Point(57, 984)
        Me.UpdateLabel11.Name = "UpdateLabel11"
        Me.UpdateLabel11.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel11.TabIndex = 244
        Me.UpdateLabel11.Text = "#MyAPPSuggest1"
        Me.UpdateLabel11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_11
        '
        Me.Separator_11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_11.AutoSize = True
        Me.Separator_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_11.Location = New System.Drawing.Point(-37, 952)
        Me.Separator_11.Name = "Separator_11"
        Me.Separator_11.Size = New System.Drawing.Size(835, 13)
        Me.Separator_11.TabIndex = 243
        Me.Separator_11.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 1352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 242
        '
        'UpdateBox7
        '
        Me.UpdateBox7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox7.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox7.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox7.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox7.Location = New System.Drawing.Point(-12, 598)
        Me.UpdateBox7.Name = "UpdateBox7"
        Me.UpdateBox7.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox7.TabIndex = 241
        Me.UpdateBox7.TabStop = False
        '
        'UpdateBox6
        '
        Me.UpdateBox6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox6.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox6.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox6.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox6.Location = New System.Drawing.Point(-11, 503)
        Me.UpdateBox6.Name = "UpdateBox6"
        Me.UpdateBox6.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox6.TabIndex = 240
        Me.UpdateBox6.TabStop = False
        '
        'UpdateBox5
        '
        Me.UpdateBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox5.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox5.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox5.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox5.Location = New System.Drawing.Point(-11, 406)
        Me.UpdateBox5.Name = "UpdateBox5"
        Me.UpdateBox5.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox5.TabIndex = 239
        Me.UpdateBox5.TabStop = False
        '
        'UpdateBox4
        '
        Me.UpdateBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox4.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox4.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox4.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox4.Location = New System.Drawing.Point(-11, 311)
        Me.UpdateBox4.Name = "UpdateBox4"
        Me.UpdateBox4.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox4.TabIndex = 238
        Me.UpdateBox4.TabStop = False
        '
        'UpdateBox3
        '
        Me.UpdateBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox3.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox3.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox3.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox3.Location = New System.Drawing.Point(-12, 218)
        Me.UpdateBox3.Name = "UpdateBox3"
        Me.UpdateBox3.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox3.TabIndex = 237
        Me.UpdateBox3.TabStop = False
        '
        'UpdateBox2
        '
        Me.UpdateBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox2.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox2.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox2.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox2.Location = New System.Drawing.Point(-12, 122)
        Me.UpdateBox2.Name = "UpdateBox2"
        Me.UpdateBox2.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox2.TabIndex = 236
        Me.UpdateBox2.TabStop = False
        '
        'UpdateBox10
        '
        Me.UpdateBox10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox10.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox10.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox10.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox10.Location = New System.Drawing.Point(-12, 885)
        Me.UpdateBox10.Name = "UpdateBox10"
        Me.UpdateBox10.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox10.TabIndex = 235
        Me.UpdateBox10.TabStop = False
        '
        'Update_Download10
        '
        Me.Update_Download10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download10.Location = New System.Drawing.Point(58, 928)
        Me.Update_Download10.Name = "Update_Download10"
        Me.Update_Download10.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download10.TabIndex = 234
        Me.Update_Download10.Text = "Download"
        Me.Update_Download10.UseVisualStyleBackColor = True
        '
        'UpdateLabel10
        '
        Me.UpdateLabel10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel10.AutoSize = True
        Me.UpdateLabel10.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel10.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel10.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel10.Location = New System.Drawing.Point(58, 885)
        Me.UpdateLabel10.Name = "UpdateLabel10"
        Me.UpdateLabel10.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel10.TabIndex = 233
        Me.UpdateLabel10.Text = "#MyAPPSuggest1"
        Me.UpdateLabel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_10
        '
        Me.Separator_10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_10.AutoSize = True
        Me.Separator_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_10.Location = New System.Drawing.Point(-39, 853)
        Me.Separator_10.Name = "Separator_10"
        Me.Separator_10.Size = New System.Drawing.Size(835, 13)
        Me.Separator_10.TabIndex = 232
        Me.Separator_10.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'UpdateBox9
        '
        Me.UpdateBox9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox9.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox9.Image = CType(resources.GetObject("UpdateBox9.Image"), System.Drawing.Image)
        Me.UpdateBox9.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox9.Location = New System.Drawing.Point(-12, 786)
        Me.UpdateBox9.Name = "UpdateBox9"
        Me.UpdateBox9.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox9.TabIndex = 231
        Me.UpdateBox9.TabStop = False
        '
        'Update_Download9
        '
        Me.Update_Download9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download9.Location = New System.Drawing.Point(58, 829)
        Me.Update_Download9.Name = "Update_Download9"
        Me.Update_Download9.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download9.TabIndex = 230
        Me.Update_Download9.Text = "Download"
        Me.Update_Download9.UseVisualStyleBackColor = True
        '
        'UpdateLabel9
        '
        Me.UpdateLabel9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel9.AutoSize = True
        Me.UpdateLabel9.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel9.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel9.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel9.Location = New System.Drawing.Point(58, 786)
        Me.UpdateLabel9.Name = "UpdateLabel9"
        Me.UpdateLabel9.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel9.TabIndex = 229
        Me.UpdateLabel9.Text = "#MyAPPSuggest1"
        Me.UpdateLabel9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UpdateBox8
        '
        Me.UpdateBox8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox8.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox8.Image = CType(resources.GetObject("UpdateBox8.Image"), System.Drawing.Image)
        Me.UpdateBox8.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox8.Location = New System.Drawing.Point(-12, 692)
        Me.UpdateBox8.Name = "UpdateBox8"
        Me.UpdateBox8.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox8.TabIndex = 226
        Me.UpdateBox8.TabStop = False
        '
        'Update_Download8
        '
        Me.Update_Download8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download8.Location = New System.Drawing.Point(58, 735)
        Me.Update_Download8.Name = "Update_Download8"
        Me.Update_Download8.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download8.TabIndex = 225
        Me.Update_Download8.Text = "Download"
        Me.Update_Download8.UseVisualStyleBackColor = True
        '
        'UpdateLabel8
        '
        Me.UpdateLabel8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel8.AutoSize = True
        Me.UpdateLabel8.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel8.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel8.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel8.Location = New System.Drawing.Point(58, 692)
        Me.UpdateLabel8.Name = "UpdateLabel8"
        Me.UpdateLabel8.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel8.TabIndex = 223
        Me.UpdateLabel8.Text = "#MyAPPSuggest1"
        Me.UpdateLabel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_9
        '
        Me.Separator_9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_9.AutoSize = True
        Me.Separator_9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_9.Location = New System.Drawing.Point(-39, 759)
        Me.Separator_9.Name = "Separator_9"
        Me.Separator_9.Size = New System.Drawing.Size(835, 13)
        Me.Separator_9.TabIndex = 227
        Me.Separator_9.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Update_Download7
        '
        Me.Update_Download7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download7.Location = New System.Drawing.Point(58, 641)
        Me.Update_Download7.Name = "Update_Download7"
        Me.Update_Download7.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download7.TabIndex = 220
        Me.Update_Download7.Text = "Download"
        Me.Update_Download7.UseVisualStyleBackColor = True
        '
        'UpdateLabel7
        '
        Me.UpdateLabel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel7.AutoSize = True
        Me.UpdateLabel7.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel7.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel7.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel7.Location = New System.Drawing.Point(58, 598)
        Me.UpdateLabel7.Name = "UpdateLabel7"
        Me.UpdateLabel7.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel7.TabIndex = 218
        Me.UpdateLabel7.Text = "#MyAPPSuggest1"
        Me.UpdateLabel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_8
        '
        Me.Separator_8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_8.AutoSize = True
        Me.Separator_8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_8.Location = New System.Drawing.Point(-39, 665)
        Me.Separator_8.Name = "Separator_8"
        Me.Separator_8.Size = New System.Drawing.Size(835, 13)
        Me.Separator_8.TabIndex = 222
        Me.Separator_8.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Update_Download6
        '
        Me.Update_Download6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download6.Location = New System.Drawing.Point(58, 546)
        Me.Update_Download6.Name = "Update_Download6"
        Me.Update_Download6.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download6.TabIndex = 215
        Me.Update_Download6.Text = "Download"
        Me.Update_Download6.UseVisualStyleBackColor = True
        '
        'UpdateLabel6
        '
        Me.UpdateLabel6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel6.AutoSize = True
        Me.UpdateLabel6.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel6.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel6.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel6.Location = New System.Drawing.Point(58, 503)
        Me.UpdateLabel6.Name = "UpdateLabel6"
        Me.UpdateLabel6.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel6.TabIndex = 213
        Me.UpdateLabel6.Text = "#MyAPPSuggest1"
        Me.UpdateLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_6
        '
        Me.Separator_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_6.AutoSize = True
        Me.Separator_6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_6.Location = New System.Drawing.Point(-39, 570)
        Me.Separator_6.Name = "Separator_6"
        Me.Separator_6.Size = New System.Drawing.Size(835, 13)
        Me.Separator_6.TabIndex = 217
        Me.Separator_6.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Update_Download5
        '
        Me.Update_Download5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download5.Location = New System.Drawing.Point(58, 449)
        Me.Update_Download5.Name = "Update_Download5"
        Me.Update_Download5.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download5.TabIndex = 210
        Me.Update_Download5.Text = "Download"
        Me.Update_Download5.UseVisualStyleBackColor = True
        '
        'UpdateLabel5
        '
        Me.UpdateLabel5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel5.AutoSize = True
        Me.UpdateLabel5.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel5.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel5.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel5.Location = New System.Drawing.Point(58, 406)
        Me.UpdateLabel5.Name = "UpdateLabel5"
        Me.UpdateLabel5.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel5.TabIndex = 208
        Me.UpdateLabel5.Text = "#MyAPPSuggest1"
        Me.UpdateLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_5
        '
        Me.Separator_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_5.AutoSize = True
        Me.Separator_5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_5.Location = New System.Drawing.Point(-39, 473)
        Me.Separator_5.Name = "Separator_5"
        Me.Separator_5.Size = New System.Drawing.Size(835, 13)
        Me.Separator_5.TabIndex = 212
        Me.Separator_5.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Update_Download4
        '
        Me.Update_Download4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download4.Location = New System.Drawing.Point(58, 354)
        Me.Update_Download4.Name = "Update_Download4"
        Me.Update_Download4.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download4.TabIndex = 205
        Me.Update_Download4.Text = "Download"
        Me.Update_Download4.UseVisualStyleBackColor = True
        '
        'UpdateLabel4
        '
        Me.UpdateLabel4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel4.AutoSize = True
        Me.UpdateLabel4.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel4.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel4.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel4.Location = New System.Drawing.Point(58, 311)
        Me.UpdateLabel4.Name = "UpdateLabel4"
        Me.UpdateLabel4.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel4.TabIndex = 203
        Me.UpdateLabel4.Text = "#MyAPPSuggest1"
        Me.UpdateLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_4
        '
        Me.Separator_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_4.AutoSize = True
        Me.Separator_4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_4.Location = New System.Drawing.Point(-39, 378)
        Me.Separator_4.Name = "Separator_4"
        Me.Separator_4.Size = New System.Drawing.Size(835, 13)
        Me.Separator_4.TabIndex = 207
        Me.Separator_4.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Update_Download3
        '
        Me.Update_Download3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download3.Location = New System.Drawing.Point(58, 261)
        Me.Update_Download3.Name = "Update_Download3"
        Me.Update_Download3.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download3.TabIndex = 200
        Me.Update_Download3.Text = "Download"
        Me.Update_Download3.UseVisualStyleBackColor = True
        '
        'UpdateLabel3
        '
        Me.UpdateLabel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel3.AutoSize = True
        Me.UpdateLabel3.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel3.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel3.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel3.Location = New System.Drawing.Point(58, 218)
        Me.UpdateLabel3.Name = "UpdateLabel3"
        Me.UpdateLabel3.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel3.TabIndex = 198
        Me.UpdateLabel3.Text = "#MyAPPSuggest1"
        Me.UpdateLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_3
        '
        Me.Separator_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_3.AutoSize = True
        Me.Separator_3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_3.Location = New System.Drawing.Point(-35, 285)
        Me.Separator_3.Name = "Separator_3"
        Me.Separator_3.Size = New System.Drawing.Size(835, 13)
        Me.Separator_3.TabIndex = 202
        Me.Separator_3.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Update_Download2
        '
        Me.Update_Download2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download2.Location = New System.Drawing.Point(58, 165)
        Me.Update_Download2.Name = "Update_Download2"
        Me.Update_Download2.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download2.TabIndex = 195
        Me.Update_Download2.Text = "Download"
        Me.Update_Download2.UseVisualStyleBackColor = True
        '
        'UpdateLabel2
        '
        Me.UpdateLabel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel2.AutoSize = True
        Me.UpdateLabel2.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel2.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel2.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel2.Location = New System.Drawing.Point(58, 122)
        Me.UpdateLabel2.Name = "UpdateLabel2"
        Me.UpdateLabel2.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel2.TabIndex = 193
        Me.UpdateLabel2.Text = "#MyAPPSuggest1"
        Me.UpdateLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_2
        '
        Me.Separator_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_2.AutoSize = True
        Me.Separator_2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_2.Location = New System.Drawing.Point(-39, 189)
        Me.Separator_2.Name = "Separator_2"
        Me.Separator_2.Size = New System.Drawing.Size(835, 13)
        Me.Separator_2.TabIndex = 197
        Me.Separator_2.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'UpdateBox_1
        '
        Me.UpdateBox_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateBox_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateBox_1.ErrorImage = My.Resources.Resources.icon
        Me.UpdateBox_1.Image = My.Resources.Resources.MStore_image
        Me.UpdateBox_1.InitialImage = My.Resources.Resources.icon
        Me.UpdateBox_1.Location = New System.Drawing.Point(-12, 26)
        Me.UpdateBox_1.Name = "UpdateBox_1"
        Me.UpdateBox_1.Size = New System.Drawing.Size(64, 64)
        Me.UpdateBox_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateBox_1.TabIndex = 184
        Me.UpdateBox_1.TabStop = False
        '
        'Update_Download1
        '
        Me.Update_Download1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Update_Download1.Location = New System.Drawing.Point(58, 69)
        Me.Update_Download1.Name = "Update_Download1"
        Me.Update_Download1.Size = New System.Drawing.Size(75, 21)
        Me.Update_Download1.TabIndex = 90
        Me.Update_Download1.Text = "Download"
        Me.Update_Download1.UseVisualStyleBackColor = True
        '
        'UpdateLabel1
        '
        Me.UpdateLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.UpdateLabel1.AutoSize = True
        Me.UpdateLabel1.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLabel1.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.UpdateLabel1.ForeColor = System.Drawing.Color.Black
        Me.UpdateLabel1.Location = New System.Drawing.Point(58, 26)
        Me.UpdateLabel1.Name = "UpdateLabel1"
        Me.UpdateLabel1.Size = New System.Drawing.Size(150, 18)
        Me.UpdateLabel1.TabIndex = 82
        Me.UpdateLabel1.Text = "#MyAPPSuggest1"
        Me.UpdateLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Separator_1
        '
        Me.Separator_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Separator_1.AutoSize = True
        Me.Separator_1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Separator_1.Location = New System.Drawing.Point(-36, 93)
        Me.Separator_1.Name = "Separator_1"
        Me.Separator_1.Size = New System.Drawing.Size(835, 13)
        Me.Separator_1.TabIndex = 192
        Me.Separator_1.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label8.Location = New System.Drawing.Point(-37, 1149)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(835, 13)
        Me.Label8.TabIndex = 251
        Me.Label8.Text = "__________________________________________________________________________________________________________________________________________"
        '
        'OS_Page
        '
        Me.OS_Page.AutoScroll = True
        Me.OS_Page.Controls.Add(Me.Label80)
        Me.OS_Page.Controls.Add(Me.Label75)
        Me.OS_Page.Controls.Add(Me.Button55)
        Me.OS_Page.Controls.Add(Me.Label76)
        Me.OS_Page.Controls.Add(Me.PictureBox58)
        Me.OS_Page.Controls.Add(Me.Button56)
        Me.OS_Page.Controls.Add(Me.Label77)
        Me.OS_Page.Controls.Add(Me.PictureBox59)
        Me.OS_Page.Controls.Add(Me.Button57)
        Me.OS_Page.Controls.Add(Me.Label78)
        Me.OS_Page.Controls.Add(Me.PictureBox60)
        Me.OS_Page.Controls.Add(Me.Button58)
        Me.OS_Page.Controls.Add(Me.Label79)
        Me.OS_Page.Controls.Add(Me.PictureBox61)
        Me.OS_Page.Controls.Add(Me.Label70)
        Me.OS_Page.Controls.Add(Me.Button51)
        Me.OS_Page.Controls.Add(Me.Label71)
        Me.OS_Page.Controls.Add(Me.PictureBox54)
        Me.OS_Page.Controls.Add(Me.Button52)
        Me.OS_Page.Controls.Add(Me.Label72)
        Me.OS_Page.Controls.Add(Me.PictureBox55)
        Me.OS_Page.Controls.Add(Me.Button53)
        Me.OS_Page.Controls.Add(Me.Label73)
        Me.OS_Page.Controls.Add(Me.PictureBox56)
        Me.OS_Page.Controls.Add(Me.Button54)
        Me.OS_Page.Controls.Add(Me.Label74)
        Me.OS_Page.Controls.Add(Me.PictureBox57)
        Me.OS_Page.Controls.Add(Me.Label69)
        Me.OS_Page.Controls.Add(Me.Button50)
        Me.OS_Page.Controls.Add(Me.Label68)
        Me.OS_Page.Controls.Add(Me.PictureBox53)
        Me.OS_Page.Controls.Add(Me.Button49)
        Me.OS_Page.Controls.Add(Me.Label67)
        Me.OS_Page.Controls.Add(Me.PictureBox52)
        Me.OS_Page.Controls.Add(Me.Button48)
        Me.OS_Page.Controls.Add(Me.Label66)
        Me.OS_Page.Controls.Add(Me.PictureBox51)
        Me.OS_Page.Controls.Add(Me.Button47)
        Me.OS_Page.Controls.Add(Me.Label65)
        Me.OS_Page.Controls.Add(Me.PictureBox50)
        Me.OS_Page.Controls.Add(Me.Label64)
        Me.OS_Page.Location = New System.Drawing.Point(4, 22)
        Me.OS_Page.Name = "OS_Page"
        Me.OS_Page.Size = New System.Drawing.Size(825, 692)
        Me.OS_Page.TabIndex = 3
        Me.OS_Page.Text = "TabPage1"
        Me.OS_Page.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label80.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label80.Location = New System.Drawing.Point(325, 504)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(79, 18)
        Me.Label80.TabIndex = 117
        Me.Label80.Text = "&MacOS X"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label75.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label75.Location = New System.Drawing.Point(-5, 640)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(79, 18)
        Me.Label75.TabIndex = 116
        Me.Label75.Text = "&MacOS X"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button55
        '
        Me.Button55.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button55.Location = New System.Drawing.Point(486, 884)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(75, 21)
        Me.Button55.TabIndex = 115
        Me.Button55.Text = "Download"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label76.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label76.Location = New System.Drawing.Point(486, 809)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(150, 18)
        Me.Label76.TabIndex = 114
        Me.Label76.Text = "#MyAPPSuggest1"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox58
        '
        Me.PictureBox58.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox58.ErrorImage = My.Resources.Resources.none
        Me.PictureBox58.Image = My.Resources.Resources.none
        Me.PictureBox58.InitialImage = My.Resources.Resources.none
        Me.PictureBox58.Location = New System.Drawing.Point(307, 809)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox58.TabIndex = 113
        Me.PictureBox58.TabStop = False
        '
        'Button56
        '
        Me.Button56.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button56.Location = New System.Drawing.Point(147, 884)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(75, 21)
        Me.Button56.TabIndex = 112
        Me.Button56.Text = "Download"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label77.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label77.Location = New System.Drawing.Point(147, 809)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(150, 18)
        Me.Label77.TabIndex = 111
        Me.Label77.Text = "#MyAPPSuggest1"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox59
        '
        Me.PictureBox59.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox59.ErrorImage = My.Resources.Resources.none
        Me.PictureBox59.Image = My.Resources.Resources.none
        Me.PictureBox59.InitialImage = My.Resources.Resources.none
        Me.PictureBox59.Location = New System.Drawing.Point(-32, 809)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.TabIndex = 110
        Me.PictureBox59.TabStop = False
        '
        'Button57
        '
        Me.Button57.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button57.Location = New System.Drawing.Point(486, 763)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(75, 21)
        Me.Button57.TabIndex = 109
        Me.Button57.Text = "Download"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label78.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label78.Location = New System.Drawing.Point(486, 688)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(150, 18)
        Me.Label78.TabIndex = 108
        Me.Label78.Text = "#MyAPPSuggest1"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox60
        '
        Me.PictureBox60.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox60.ErrorImage = My.Resources.Resources.none
        Me.PictureBox60.Image = My.Resources.Resources.none
        Me.PictureBox60.InitialImage = My.Resources.Resources.none
        Me.PictureBox60.Location = New System.Drawing.Point(307, 688)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox60.TabIndex = 107
        Me.PictureBox60.TabStop = False
        '
        'Button58
        '
        Me.Button58.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button58.Location = New System.Drawing.Point(147, 763)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(75, 21)
        Me.Button58.TabIndex = 106
        Me.Button58.Text = "Download"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label79.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label79.Location = New System.Drawing.Point(147, 688)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(150, 18)
        Me.Label79.TabIndex = 105
        Me.Label79.Text = "#MyAPPSuggest1"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox61
        '
        Me.PictureBox61.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox61.ErrorImage = My.Resources.Resources.none
        Me.PictureBox61.Image = My.Resources.Resources.none
        Me.PictureBox61.InitialImage = My.Resources.Resources.none
        Me.PictureBox61.Location = New System.Drawing.Point(-32, 688)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox61.TabIndex = 104
        Me.PictureBox61.TabStop = False
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label70.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label70.Location = New System.Drawing.Point(-5, 348)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(200, 18)
        Me.Label70.TabIndex = 103
        Me.Label70.Text = "&Windows 2000 -> 2009"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button51
        '
        Me.Button51.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button51.Location = New System.Drawing.Point(486, 592)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(75, 21)
        Me.Button51.TabIndex = 102
        Me.Button51.Text = "Download"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label71.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label71.Location = New System.Drawing.Point(486, 517)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(150, 18)
        Me.Label71.TabIndex = 101
        Me.Label71.Text = "#MyAPPSuggest1"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox54
        '
        Me.PictureBox54.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox54.ErrorImage = My.Resources.Resources.none
        Me.PictureBox54.Image = My.Resources.Resources.none
        Me.PictureBox54.InitialImage = My.Resources.Resources.none
        Me.PictureBox54.Location = New System.Drawing.Point(307, 517)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.TabIndex = 100
        Me.PictureBox54.TabStop = False
        '
        'Button52
        '
        Me.Button52.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button52.Location = New System.Drawing.Point(147, 592)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(75, 21)
        Me.Button52.TabIndex = 99
        Me.Button52.Text = "Download"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label72.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label72.Location = New System.Drawing.Point(147, 517)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(150, 18)
        Me.Label72.TabIndex = 98
        Me.Label72.Text = "#MyAPPSuggest1"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox55
        '
        Me.PictureBox55.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox55.ErrorImage = My.Resources.Resources.none
        Me.PictureBox55.Image = My.Resources.Resources.none
        Me.PictureBox55.InitialImage = My.Resources.Resources.none
        Me.PictureBox55.Location = New System.Drawing.Point(-32, 517)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 97
        Me.PictureBox55.TabStop = False
        '
        'Button53
        '
        Me.Button53.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button53.Location = New System.Drawing.Point(486, 471)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(75, 21)
        Me.Button53.TabIndex = 96
        Me.Button53.Text = "Download"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label73.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label73.Location = New System.Drawing.Point(486, 396)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(150, 18)
        Me.Label73.TabIndex = 95
        Me.Label73.Text = "#MyAPPSuggest1"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox56
        '
        Me.PictureBox56.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox56.ErrorImage = My.Resources.Resources.none
        Me.PictureBox56.Image = My.Resources.Resources.none
        Me.PictureBox56.InitialImage = My.Resources.Resources.none
        Me.PictureBox56.Location = New System.Drawing.Point(307, 396)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.TabIndex = 94
        Me.PictureBox56.TabStop = False
        '
        'Button54
        '
        Me.Button54.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button54.Location = New System.Drawing.Point(147, 471)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(75, 21)
        Me.Button54.TabIndex = 93
        Me.Button54.Text = "Download"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label74.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label74.Location = New System.Drawing.Point(147, 396)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(150, 18)
        Me.Label74.TabIndex = 92
        Me.Label74.Text = "#MyAPPSuggest1"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox57
        '
        Me.PictureBox57.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox57.ErrorImage = My.Resources.Resources.none
        Me.PictureBox57.Image = My.Resources.Resources.none
        Me.PictureBox57.InitialImage = My.Resources.Resources.none
        Me.PictureBox57.Location = New System.Drawing.Point(-32, 396)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.TabIndex = 91
        Me.PictureBox57.TabStop = False
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label69.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label69.Location = New System.Drawing.Point(-5, 49)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(200, 18)
        Me.Label69.TabIndex = 90
        Me.Label69.Text = "&Windows 1995 -> 2000"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button50
        '
        Me.Button50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button50.Location = New System.Drawing.Point(486, 293)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(75, 21)
        Me.Button50.TabIndex = 89
        Me.Button50.Text = "Download"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label68.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label68.Location = New System.Drawing.Point(486, 218)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(150, 18)
        Me.Label68.TabIndex = 88
        Me.Label68.Text = "#MyAPPSuggest1"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox53
        '
        Me.PictureBox53.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox53.ErrorImage = My.Resources.Resources.none
        Me.PictureBox53.Image = My.Resources.Resources.none
        Me.PictureBox53.InitialImage = My.Resources.Resources.none
        Me.PictureBox53.Location = New System.Drawing.Point(307, 218)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.TabIndex = 87
        Me.PictureBox53.TabStop = False
        '
        'Button49
        '
        Me.Button49.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button49.Location = New System.Drawing.Point(147, 293)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(75, 21)
        Me.Button49.TabIndex = 86
        Me.Button49.Text = "Download"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label67.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label67.Location = New System.Drawing.Point(147, 218)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(150, 18)
        Me.Label67.TabIndex = 85
        Me.Label67.Text = "#MyAPPSuggest1"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox52
        '
        Me.PictureBox52.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox52.ErrorImage = My.Resources.Resources.none
        Me.PictureBox52.Image = My.Resources.Resources.none
        Me.PictureBox52.InitialImage = My.Resources.Resources.none
        Me.PictureBox52.Location = New System.Drawing.Point(-32, 218)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 84
        Me.PictureBox52.TabStop = False
        '
        'Button48
        '
        Me.Button48.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button48.Location = New System.Drawing.Point(486, 172)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(75, 21)
        Me.Button48.TabIndex = 83
        Me.Button48.Text = "Download"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label66.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label66.Location = New System.Drawing.Point(486, 97)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(150, 18)
        Me.Label66.TabIndex = 82
        Me.Label66.Text = "#MyAPPSuggest1"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox51
        '
        Me.PictureBox51.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox51.ErrorImage = My.Resources.Resources.none
        Me.PictureBox51.Image = My.Resources.Resources.none
        Me.PictureBox51.InitialImage = My.Resources.Resources.none
        Me.PictureBox51.Location = New System.Drawing.Point(307, 97)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 81
        Me.PictureBox51.TabStop = False
        '
        'Button47
        '
        Me.Button47.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button47.Location = New System.Drawing.Point(147, 172)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(75, 21)
        Me.Button47.TabIndex = 80
        Me.Button47.Text = "Download"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label65.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label65.Location = New System.Drawing.Point(147, 97)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(150, 18)
        Me.Label65.TabIndex = 79
        Me.Label65.Text = "#MyAPPSuggest1"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox50
        '
        Me.PictureBox50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox50.ErrorImage = My.Resources.Resources.none
        Me.PictureBox50.Image = My.Resources.Resources.none
        Me.PictureBox50.InitialImage = My.Resources.Resources.none
        Me.PictureBox50.Location = New System.Drawing.Point(-32, 97)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(173, 96)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 32
        Me.PictureBox50.TabStop = False
        '
        'Label64
        '
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(-35, 19)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(164, 18)
        Me.Label64.TabIndex = 31
        Me.Label64.Text = "&Operating Systems"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Repo_Page
        '
        Me.Repo_Page.Controls.Add(Me.WebBrowser1)
        Me.Repo_Page.Location = New System.Drawing.Point(4, 22)
        Me.Repo_Page.Name = "Repo_Page"
        Me.Repo_Page.Size = New System.Drawing.Size(825, 692)
        Me.Repo_Page.TabIndex = 4
        Me.Repo_Page.Text = "TabPage1"
        Me.Repo_Page.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(825, 692)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'Repository_Button
        '
        Me.Repository_Button.Location = New System.Drawing.Point(166, 36)
        Me.Repository_Button.Name = "Repository_Button"
        Me.Repository_Button.Size = New System.Drawing.Size(157, 23)
        Me.Repository_Button.TabIndex = 11
        Me.Repository_Button.Text = "Repository"
        Me.Repository_Button.UseVisualStyleBackColor = True
        '
        'Downloads_Button
        '
        Me.Downloads_Button.Location = New System.Drawing.Point(329, 36)
        Me.Downloads_Button.Name = "Downloads_Button"
        Me.Downloads_Button.Size = New System.Drawing.Size(157, 23)
        Me.Downloads_Button.TabIndex = 12
        Me.Downloads_Button.Text = "Downloads"
        Me.Downloads_Button.UseVisualStyleBackColor = True
        '
        'Download_Panel
        '
        Me.Download_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Download_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Download_Panel.Controls.Add(Me.SpeedMeter)
        Me.Download_Panel.Controls.Add(Me.Cancel_Download)
        Me.Download_Panel.Controls.Add(Me.DownloadPercent)
        Me.Download_Panel.Controls.Add(Me.DownloadingName)
        Me.Download_Panel.Controls.Add(Me.ProgressBar1)
        Me.Download_Panel.Controls.Add(Me.PictureBox19)
        Me.Download_Panel.Location = New System.Drawing.Point(329, 57)
        Me.Download_Panel.Name = "Download_Panel"
        Me.Download_Panel.Size = New System.Drawing.Size(380, 84)
        Me.Download_Panel.TabIndex = 78
        Me.Download_Panel.Visible = False
        '
        'SpeedMeter
        '
        Me.SpeedMeter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SpeedMeter.AutoSize = True
        Me.SpeedMeter.BackColor = System.Drawing.Color.Transparent
        Me.SpeedMeter.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.SpeedMeter.ForeColor = System.Drawing.Color.Black
        Me.SpeedMeter.Location = New System.Drawing.Point(137, 22)
        Me.SpeedMeter.Name = "SpeedMeter"
        Me.SpeedMeter.Size = New System.Drawing.Size(64, 18)
        Me.SpeedMeter.TabIndex = 84
        Me.SpeedMeter.Text = "0 MB/s"
        Me.SpeedMeter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Cancel_Download
        '
        Me.Cancel_Download.Location = New System.Drawing.Point(73, 44)
        Me.Cancel_Download.Name = "Cancel_Download"
        Me.Cancel_Download.Size = New System.Drawing.Size(75, 21)
        Me.Cancel_Download.TabIndex = 83
        Me.Cancel_Download.Text = "Cancel"
        Me.Cancel_Download.UseVisualStyleBackColor = True
        '
        'DownloadPercent
        '
        Me.DownloadPercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DownloadPercent.AutoSize = True
        Me.DownloadPercent.BackColor = System.Drawing.Color.Transparent
        Me.DownloadPercent.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.DownloadPercent.ForeColor = System.Drawing.Color.Black
        Me.DownloadPercent.Location = New System.Drawing.Point(73, 22)
        Me.DownloadPercent.Name = "DownloadPercent"
        Me.DownloadPercent.Size = New System.Drawing.Size(41, 18)
        Me.DownloadPercent.TabIndex = 82
        Me.DownloadPercent.Text = "0 %"
        Me.DownloadPercent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DownloadingName
        '
        Me.DownloadingName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DownloadingName.AutoSize = True
        Me.DownloadingName.BackColor = System.Drawing.Color.Transparent
        Me.DownloadingName.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.DownloadingName.ForeColor = System.Drawing.Color.Black
        Me.DownloadingName.Location = New System.Drawing.Point(73, 2)
        Me.DownloadingName.Name = "DownloadingName"
        Me.DownloadingName.Size = New System.Drawing.Size(93, 18)
        Me.DownloadingName.TabIndex = 81
        Me.DownloadingName.Text = "#MyApps1"
        Me.DownloadingName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 69)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(372, 10)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 80
        '
        'PictureBox19
        '
        Me.PictureBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox19.ErrorImage = My.Resources.Resources.icon
        Me.PictureBox19.Image = My.Resources.Resources.icon
        Me.PictureBox19.InitialImage = My.Resources.Resources.icon
        Me.PictureBox19.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 79
        Me.PictureBox19.TabStop = False
        '
        'Download_R_8
        '
        Me.Download_R_8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Download_R_8.Location = New System.Drawing.Point(372, 639)
        Me.Download_R_8.Name = "Download_R_8"
        Me.Download_R_8.Size = New System.Drawing.Size(75, 21)
        Me.Download_R_8.TabIndex = 73
        Me.Download_R_8.Text = "Download"
        Me.Download_R_8.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button11.Location = New System.Drawing.Point(372, 744)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 21)
        Me.Button11.TabIndex = 76
        Me.Button11.Text = "Download"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button10.Location = New System.Drawing.Point(598, 744)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 21)
        Me.Button10.TabIndex = 75
        Me.Button10.Text = "Download"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button13.Location = New System.Drawing.Point(546, 279)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 21)
        Me.Button13.TabIndex = 78
        Me.Button13.Text = "Download"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button16.Location = New System.Drawing.Point(737, 84)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 21)
        Me.Button16.TabIndex = 81
        Me.Button16.Text = "Download"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button15.Location = New System.Drawing.Point(737, 186)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 21)
        Me.Button15.TabIndex = 80
        Me.Button15.Text = "Download"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button14.Location = New System.Drawing.Point(737, 288)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 21)
        Me.Button14.TabIndex = 79
        Me.Button14.Text = "Download"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'NameList
        '
        Me.NameList.FormattingEnabled = True
        Me.NameList.Location = New System.Drawing.Point(108, 16)
        Me.NameList.Name = "NameList"
        Me.NameList.Size = New System.Drawing.Size(52, 43)
        Me.NameList.TabIndex = 79
        Me.NameList.Visible = False
        '
        'Downloader
        '
        Me.Downloader.BaseAddress = ""
        Me.Downloader.CachePolicy = Nothing
        Me.Downloader.Credentials = Nothing
        Me.Downloader.Encoding = CType(resources.GetObject("Downloader.Encoding"), System.Text.Encoding)
        Me.Downloader.Headers = CType(resources.GetObject("Downloader.Headers"), System.Net.WebHeaderCollection)
        Me.Downloader.QueryString = CType(resources.GetObject("Downloader.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.Downloader.UseDefaultCredentials = False
        '
        'MIcon
        '
        Me.MIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MIcon.BalloonTipText = "a"
        Me.MIcon.BalloonTipTitle = "a"
        Me.MIcon.Icon = CType(resources.GetObject("MIcon.Icon"), System.Drawing.Icon)
        Me.MIcon.Text = "GalleRix"
        Me.MIcon.Visible = True
        '
        'ExtensionList
        '
        Me.ExtensionList.FormattingEnabled = True
        Me.ExtensionList.Location = New System.Drawing.Point(166, 16)
        Me.ExtensionList.Name = "ExtensionList"
        Me.ExtensionList.Size = New System.Drawing.Size(58, 43)
        Me.ExtensionList.TabIndex = 80
        Me.ExtensionList.Visible = False
        '
        'URLList
        '
        Me.URLList.FormattingEnabled = True
        Me.URLList.Location = New System.Drawing.Point(230, 16)
        Me.URLList.Name = "URLList"
        Me.URLList.Size = New System.Drawing.Size(58, 43)
        Me.URLList.TabIndex = 81
        Me.URLList.Visible = False
        '
        'Home_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.gradient
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(824, 776)
        Me.Controls.Add(Me.URLList)
        Me.Controls.Add(Me.ExtensionList)
        Me.Controls.Add(Me.NameList)
        Me.Controls.Add(Me.Download_Panel)
        Me.Controls.Add(Me.Downloads_Button)
        Me.Controls.Add(Me.Repository_Button)
        Me.Controls.Add(Me.CLI_Toolbar_HF)
        Me.Controls.Add(Me.HF_TabControl)
        Me.Controls.Add(Me.UpdateButton_HF)
        Me.Controls.Add(Me.AppsButton_HF)
        Me.Controls.Add(Me.Logo_HF)
        Me.Controls.Add(Me.HomeButton_HF)
        Me.Controls.Add(Me.SettingsButton_HF)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(832, 458)
        Me.Name = "Home_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GalleRix"
        CType(Me.Logo_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLI_Toolbar_HF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HF_TabControl.ResumeLayout(False)
        Me.Home_Page.ResumeLayout(False)
        Me.Home_Page.PerformLayout()
        CType(Me.Box_Title_E_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_E_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_E_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_E_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_E_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_E_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_R_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_R_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_R_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_R_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_R_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box_Title_R_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenSlider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Apps_Page.ResumeLayout(False)
        Me.Apps_Page.PerformLayout()
        CType(Me.App_Box21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_Box1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Updates_Page.ResumeLayout(False)
        Me.Updates_Page.PerformLayout()
        CType(Me.UpdateBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateBox_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OS_Page.ResumeLayout(False)
        Me.OS_Page.PerformLayout()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Repo_Page.ResumeLayout(False)
        Me.Download_Panel.ResumeLayout(False)
        Me.Download_Panel.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
