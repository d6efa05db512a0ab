<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Checking_PC
    Inherits System.Windows.Forms.Form

    'Form écrase la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Checking_PC))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_CheckingPC = New System.Windows.Forms.Label()
        Me.Loading_CheckingPC = New System.Windows.Forms.PictureBox()
        CType(Me.Loading_CheckingPC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label_CheckingPC
        '
        Me.Label_CheckingPC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_CheckingPC.AutoSize = True
        Me.Label_CheckingPC.BackColor = System.Drawing.Color.Transparent
        Me.Label_CheckingPC.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CheckingPC.ForeColor = System.Drawing.Color.White
        Me.Label_CheckingPC.Location = New System.Drawing.Point(15, 20)
        Me.Label_CheckingPC.Name = "Label_CheckingPC"
        Me.Label_CheckingPC.Size = New System.Drawing.Size(281, 31)
        Me.Label_CheckingPC.TabIndex = 10
        Me.Label_CheckingPC.Text = "Checking your hardware"
        '
        'Loading_CheckingPC
        '
        Me.Loading_CheckingPC.BackColor = System.Drawing.Color.Transparent
        Me.Loading_CheckingPC.Image = Global.GalleRix.My.Resources.Resources.Loading_Thing
        Me.Loading_CheckingPC.Location = New System.Drawing.Point(139, 62)
        Me.Loading_CheckingPC.Name = "Loading_CheckingPC"
        Me.Loading_CheckingPC.Size = New System.Drawing.Size(32, 32)
        Me.Loading_CheckingPC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Loading_CheckingPC.TabIndex = 11
        Me.Loading_CheckingPC.TabStop = False
        '
        'Checking_PC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(311, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.Loading_CheckingPC)
        Me.Controls.Add(Me.Label_CheckingPC)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Checking_PC"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detection du matériel"
        CType(Me.Loading_CheckingPC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_CheckingPC As System.Windows.Forms.Label
    Friend WithEvents Loading_CheckingPC As System.Windows.Forms.PictureBox
End Class
