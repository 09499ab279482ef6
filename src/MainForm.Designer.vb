<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.MainMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoPicture = New System.Windows.Forms.PictureBox()
        Me.WelcomeLabel = New System.Windows.Forms.Label()
        Me.MainMenu.SuspendLayout()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(480, 24)
        '
        'MainMenuItem
        '
        Me.MainMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguageMenuItem, Me.ExitMenuItem})
        Me.MainMenuItem.Name = "MainMenuItem"
        '
        'LanguageMenuItem
        '
        Me.LanguageMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishMenuItem, Me.ChineseMenuItem, Me.FrenchMenuItem, Me.GermanMenuItem, Me.PortugueseMenuItem, Me.SpanishMenuItem})
        Me.LanguageMenuItem.Name = "LanguageMenuItem"
        '
        'EnglishMenuItem
        '
        Me.EnglishMenuItem.Image = Global.My.Resources.Resources.English
        Me.EnglishMenuItem.Name = "EnglishMenuItem"
        Me.EnglishMenuItem.Tag = Global.My.Resources.English.ResourceManager
        Me.EnglishMenuItem.Text = "English"
        '
        'ChineseMenuItem
        '
        Me.ChineseMenuItem.Image = Global.My.Resources.Resources.china
        Me.ChineseMenuItem.Name = "ChineseMenuItem"
        Me.ChineseMenuItem.Tag = Global.My.Resources.Chinese.ResourceManager
        Me.ChineseMenuItem.Text = "中文"
        '
        'FrenchMenuItem
        '
        Me.FrenchMenuItem.Image = Global.My.Resources.Resources.france
        Me.FrenchMenuItem.Name = "FrenchMenuItem"
        Me.FrenchMenuItem.Tag = Global.My.Resources.French.ResourceManager
        Me.FrenchMenuItem.Text = "Français"
        '
        'GermanMenuItem
        '
        Me.GermanMenuItem.Image = Global.My.Resources.Resources.german
        Me.GermanMenuItem.Name = "GermanMenuItem"
        Me.GermanMenuItem.Tag = Global.My.Resources.German.ResourceManager
        Me.GermanMenuItem.Text = "Deutsch"
        '
        'PortugueseMenuItem
        '
        Me.PortugueseMenuItem.Image = Global.My.Resources.Resources.portugal
        Me.PortugueseMenuItem.Name = "PortugueseMenuItem"
        Me.PortugueseMenuItem.Tag = Global.My.Resources.Portuguese.ResourceManager
        Me.PortugueseMenuItem.Text = "Português"
        '
        'SpanishMenuItem
        '
        Me.SpanishMenuItem.Image = Global.My.Resources.Resources.spain
        Me.SpanishMenuItem.Name = "SpanishMenuItem"
        Me.SpanishMenuItem.Tag = Global.My.Resources.Spanish.ResourceManager
        Me.SpanishMenuItem.Text = "Español"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Image = Global.My.Resources.Resources.ico_exit
        Me.ExitMenuItem.Name = "ExitMenuItem"
        '
        'LogoPicture
        '
        Me.LogoPicture.Image = Global.My.Resources.Resources.logo
        Me.LogoPicture.Location = New System.Drawing.Point(12, 36)
        Me.LogoPicture.Name = "LogoPicture"
        Me.LogoPicture.Size = New System.Drawing.Size(456, 120)
        Me.LogoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LogoPicture.TabStop = False
        '
        'WelcomeLabel
        '
        Me.WelcomeLabel.Location = New System.Drawing.Point(12, 168)
        Me.WelcomeLabel.Name = "WelcomeLabel"
        Me.WelcomeLabel.Size = New System.Drawing.Size(456, 60)
        Me.WelcomeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 240)
        Me.Controls.Add(Me.WelcomeLabel)
        Me.Controls.Add(Me.LogoPicture)
        Me.Controls.Add(Me.MainMenu)
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents MainMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents WelcomeLabel As System.Windows.Forms.Label
End Class
