<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChooseFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvironmentLabel As System.Windows.Forms.Label
    Friend WithEvents EnvironmentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MoodLabel As System.Windows.Forms.Label
    Friend WithEvents MoodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TemplateTab As System.Windows.Forms.TabPage
    Friend WithEvents XMLMoodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParameterNameLabel As System.Windows.Forms.Label
    Friend WithEvents ParameterNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddParameterButton As System.Windows.Forms.Button
    Friend WithEvents ParametersComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StartValueLabel As System.Windows.Forms.Label
    Friend WithEvents StartValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EndValueLabel As System.Windows.Forms.Label
    Friend WithEvents EndValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FramesLabel As System.Windows.Forms.Label
    Friend WithEvents FramesNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RenderButton As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents RenderTimer As System.Windows.Forms.Timer
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChooseFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvironmentLabel = New System.Windows.Forms.Label()
        Me.EnvironmentComboBox = New System.Windows.Forms.ComboBox()
        Me.MoodLabel = New System.Windows.Forms.Label()
        Me.MoodComboBox = New System.Windows.Forms.ComboBox()
        Me.OpenButton = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TemplateTab = New System.Windows.Forms.TabPage()
        Me.XMLMoodTextBox = New System.Windows.Forms.TextBox()
        Me.ParameterNameLabel = New System.Windows.Forms.Label()
        Me.ParameterNameTextBox = New System.Windows.Forms.TextBox()
        Me.AddParameterButton = New System.Windows.Forms.Button()
        Me.ParametersComboBox = New System.Windows.Forms.ComboBox()
        Me.StartValueLabel = New System.Windows.Forms.Label()
        Me.StartValueTextBox = New System.Windows.Forms.TextBox()
        Me.EndValueLabel = New System.Windows.Forms.Label()
        Me.EndValueTextBox = New System.Windows.Forms.TextBox()
        Me.FramesLabel = New System.Windows.Forms.Label()
        Me.FramesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RenderButton = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.RenderTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TemplateTab.SuspendLayout()
        CType(Me.FramesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChooseFolderToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FileToolStripMenuItem.Text = "&Fichier"
        '
        'ChooseFolderToolStripMenuItem
        '
        Me.ChooseFolderToolStripMenuItem.Name = "ChooseFolderToolStripMenuItem"
        Me.ChooseFolderToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ChooseFolderToolStripMenuItem.Text = "&Choisir le dossier du jeu..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.HelpToolStripMenuItem.Text = "&?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.AboutToolStripMenuItem.Text = "À &propos de RenderMoodifier..."
        '
        'EnvironmentLabel
        '
        Me.EnvironmentLabel.AutoSize = True
        Me.EnvironmentLabel.Location = New System.Drawing.Point(12, 35)
        Me.EnvironmentLabel.Name = "EnvironmentLabel"
        Me.EnvironmentLabel.Size = New System.Drawing.Size(84, 13)
        Me.EnvironmentLabel.TabIndex = 1
        Me.EnvironmentLabel.Text = "Environnement :"
        '
        'EnvironmentComboBox
        '
        Me.EnvironmentComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EnvironmentComboBox.Items.AddRange(New Object() {"Canyon", "Stadium", "StormLand", "StormWater", "Valley"})
        Me.EnvironmentComboBox.Location = New System.Drawing.Point(102, 32)
        Me.EnvironmentComboBox.Name = "EnvironmentComboBox"
        Me.EnvironmentComboBox.Size = New System.Drawing.Size(121, 21)
        Me.EnvironmentComboBox.TabIndex = 2
        '
        'MoodLabel
        '
        Me.MoodLabel.AutoSize = True
        Me.MoodLabel.Location = New System.Drawing.Point(240, 35)
        Me.MoodLabel.Name = "MoodLabel"
        Me.MoodLabel.Size = New System.Drawing.Size(59, 13)
        Me.MoodLabel.TabIndex = 3
        Me.MoodLabel.Text = "Ambiance :"
        '
        'MoodComboBox
        '
        Me.MoodComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MoodComboBox.Items.AddRange(New Object() {"Day", "Night", "Sunrise", "Sunset"})
        Me.MoodComboBox.Location = New System.Drawing.Point(305, 32)
        Me.MoodComboBox.Name = "MoodComboBox"
        Me.MoodComboBox.Size = New System.Drawing.Size(100, 21)
        Me.MoodComboBox.TabIndex = 4
        '
        'OpenButton
        '
        Me.OpenButton.Location = New System.Drawing.Point(420, 31)
        Me.OpenButton.Name = "OpenButton"
        Me.OpenButton.Size = New System.Drawing.Size(75, 23)
        Me.OpenButton.TabIndex = 5
        Me.OpenButton.Text = "&Ouvrir"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TemplateTab)
        Me.TabControl1.Location = New System.Drawing.Point(12, 62)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(540, 487)
        Me.TabControl1.TabIndex = 6
        '
        'TemplateTab
        '
        Me.TemplateTab.Controls.Add(Me.XMLMoodTextBox)
        Me.TemplateTab.Location = New System.Drawing.Point(4, 22)
        Me.TemplateTab.Name = "TemplateTab"
        Me.TemplateTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TemplateTab.Size = New System.Drawing.Size(532, 461)
        Me.TemplateTab.TabIndex = 0
        Me.TemplateTab.Text = "Template"
        '
        'XMLMoodTextBox
        '
        Me.XMLMoodTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XMLMoodTextBox.HideSelection = False
        Me.XMLMoodTextBox.Location = New System.Drawing.Point(3, 3)
        Me.XMLMoodTextBox.Multiline = True
        Me.XMLMoodTextBox.Name = "XMLMoodTextBox"
        Me.XMLMoodTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.XMLMoodTextBox.Size = New System.Drawing.Size(526, 455)
        Me.XMLMoodTextBox.TabIndex = 0
        Me.XMLMoodTextBox.WordWrap = False
        '
        'ParameterNameLabel
        '
        Me.ParameterNameLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ParameterNameLabel.AutoSize = True
        Me.ParameterNameLabel.Location = New System.Drawing.Point(565, 84)
        Me.ParameterNameLabel.Name = "ParameterNameLabel"
        Me.ParameterNameLabel.Size = New System.Drawing.Size(104, 13)
        Me.ParameterNameLabel.TabIndex = 7
        Me.ParameterNameLabel.Text = "Nom du paramètre :"
        '
        'ParameterNameTextBox
        '
        Me.ParameterNameTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ParameterNameTextBox.Location = New System.Drawing.Point(565, 102)
        Me.ParameterNameTextBox.Name = "ParameterNameTextBox"
        Me.ParameterNameTextBox.Size = New System.Drawing.Size(207, 20)
        Me.ParameterNameTextBox.TabIndex = 8
        '
        'AddParameterButton
        '
        Me.AddParameterButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddParameterButton.Location = New System.Drawing.Point(565, 128)
        Me.AddParameterButton.Name = "AddParameterButton"
        Me.AddParameterButton.Size = New System.Drawing.Size(207, 23)
        Me.AddParameterButton.TabIndex = 9
        Me.AddParameterButton.Text = "&Créer à partir de la sélection"
        '
        'ParametersComboBox
        '
        Me.ParametersComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ParametersComboBox.DisplayMember = "Name"
        Me.ParametersComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ParametersComboBox.Location = New System.Drawing.Point(565, 175)
        Me.ParametersComboBox.Name = "ParametersComboBox"
        Me.ParametersComboBox.Size = New System.Drawing.Size(207, 21)
        Me.ParametersComboBox.TabIndex = 10
        '
        'StartValueLabel
        '
        Me.StartValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartValueLabel.AutoSize = True
        Me.StartValueLabel.Location = New System.Drawing.Point(565, 209)
        Me.StartValueLabel.Name = "StartValueLabel"
        Me.StartValueLabel.Size = New System.Drawing.Size(92, 13)
        Me.StartValueLabel.TabIndex = 11
        Me.StartValueLabel.Text = "Valeur de début :"
        '
        'StartValueTextBox
        '
        Me.StartValueTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartValueTextBox.Location = New System.Drawing.Point(675, 206)
        Me.StartValueTextBox.Name = "StartValueTextBox"
        Me.StartValueTextBox.Size = New System.Drawing.Size(97, 20)
        Me.StartValueTextBox.TabIndex = 12
        '
        'EndValueLabel
        '
        Me.EndValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndValueLabel.AutoSize = True
        Me.EndValueLabel.Location = New System.Drawing.Point(565, 235)
        Me.EndValueLabel.Name = "EndValueLabel"
        Me.EndValueLabel.Size = New System.Drawing.Size(79, 13)
        Me.EndValueLabel.TabIndex = 13
        Me.EndValueLabel.Text = "Valeur de fin :"
        '
        'EndValueTextBox
        '
        Me.EndValueTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndValueTextBox.Location = New System.Drawing.Point(675, 232)
        Me.EndValueTextBox.Name = "EndValueTextBox"
        Me.EndValueTextBox.Size = New System.Drawing.Size(97, 20)
        Me.EndValueTextBox.TabIndex = 14
        '
        'FramesLabel
        '
        Me.FramesLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FramesLabel.AutoSize = True
        Me.FramesLabel.Location = New System.Drawing.Point(565, 275)
        Me.FramesLabel.Name = "FramesLabel"
        Me.FramesLabel.Size = New System.Drawing.Size(98, 13)
        Me.FramesLabel.TabIndex = 15
        Me.FramesLabel.Text = "Nombre d'images :"
        '
        'FramesNumericUpDown
        '
        Me.FramesNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FramesNumericUpDown.Location = New System.Drawing.Point(675, 272)
        Me.FramesNumericUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.FramesNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FramesNumericUpDown.Name = "FramesNumericUpDown"
        Me.FramesNumericUpDown.Size = New System.Drawing.Size(97, 20)
        Me.FramesNumericUpDown.TabIndex = 16
        Me.FramesNumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RenderButton
        '
        Me.RenderButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RenderButton.Enabled = False
        Me.RenderButton.Location = New System.Drawing.Point(565, 300)
        Me.RenderButton.Name = "RenderButton"
        Me.RenderButton.Size = New System.Drawing.Size(207, 23)
        Me.RenderButton.TabIndex = 17
        Me.RenderButton.Text = "Lancer le &rendu"
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.Location = New System.Drawing.Point(565, 333)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(207, 45)
        Me.TrackBar1.TabIndex = 18
        Me.TrackBar1.TickFrequency = 10
        '
        'RenderTimer
        '
        Me.RenderTimer.Interval = 1000
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Choisissez le dossier utilisateur du jeu."
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.RenderButton)
        Me.Controls.Add(Me.FramesNumericUpDown)
        Me.Controls.Add(Me.FramesLabel)
        Me.Controls.Add(Me.EndValueTextBox)
        Me.Controls.Add(Me.EndValueLabel)
        Me.Controls.Add(Me.StartValueTextBox)
        Me.Controls.Add(Me.StartValueLabel)
        Me.Controls.Add(Me.ParametersComboBox)
        Me.Controls.Add(Me.AddParameterButton)
        Me.Controls.Add(Me.ParameterNameTextBox)
        Me.Controls.Add(Me.ParameterNameLabel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.OpenButton)
        Me.Controls.Add(Me.MoodComboBox)
        Me.Controls.Add(Me.MoodLabel)
        Me.Controls.Add(Me.EnvironmentComboBox)
        Me.Controls.Add(Me.EnvironmentLabel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RenderMoodifier"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TemplateTab.ResumeLayout(False)
        Me.TemplateTab.PerformLayout()
        CType(Me.FramesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
