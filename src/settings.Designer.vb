<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.settingsallgemein = New System.Windows.Forms.TabPage()
        Me.ansichtauflosung = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ansicht = New System.Windows.Forms.Label()
        Me.allgsettingsdesc = New System.Windows.Forms.Label()
        Me.ansichtoption = New System.Windows.Forms.ComboBox()
        Me.settingsanwenden1 = New System.Windows.Forms.Button()
        Me.settingssound = New System.Windows.Forms.TabPage()
        Me.soundeffekt = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.audiovolume = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.settingsaccount = New System.Windows.Forms.TabPage()
        Me.TabControl1.SuspendLayout()
        Me.settingsallgemein.SuspendLayout()
        Me.settingssound.SuspendLayout()
        CType(Me.audiovolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.settingsallgemein)
        Me.TabControl1.Controls.Add(Me.settingssound)
        Me.TabControl1.Controls.Add(Me.settingsaccount)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(594, 276)
        Me.TabControl1.TabIndex = 0
        '
        'settingsallgemein
        '
        Me.settingsallgemein.Controls.Add(Me.ansichtauflosung)
        Me.settingsallgemein.Controls.Add(Me.Label1)
        Me.settingsallgemein.Controls.Add(Me.ansicht)
        Me.settingsallgemein.Controls.Add(Me.allgsettingsdesc)
        Me.settingsallgemein.Controls.Add(Me.ansichtoption)
        Me.settingsallgemein.Controls.Add(Me.settingsanwenden1)
        Me.settingsallgemein.Location = New System.Drawing.Point(4, 22)
        Me.settingsallgemein.Name = "settingsallgemein"
        Me.settingsallgemein.Padding = New System.Windows.Forms.Padding(3)
        Me.settingsallgemein.Size = New System.Drawing.Size(586, 250)
        Me.settingsallgemein.TabIndex = 0
        Me.settingsallgemein.Text = "Allgemeine Einstellungen"
        Me.settingsallgemein.UseVisualStyleBackColor = True
        '
        'ansichtauflosung
        '
        Me.ansichtauflosung.Enabled = False
        Me.ansichtauflosung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ansichtauflosung.FormattingEnabled = True
        Me.ansichtauflosung.Items.AddRange(New Object() {"FULL", "1024x768", "1280x800", "1366x768", "1600x1024"})
        Me.ansichtauflosung.Location = New System.Drawing.Point(153, 35)
        Me.ansichtauflosung.Name = "ansichtauflosung"
        Me.ansichtauflosung.Size = New System.Drawing.Size(91, 21)
        Me.ansichtauflosung.TabIndex = 6
        Me.ansichtauflosung.Text = "FULL"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Information: Standard Fenstergröße ist 1024x768"
        '
        'ansicht
        '
        Me.ansicht.AutoSize = True
        Me.ansicht.Location = New System.Drawing.Point(8, 38)
        Me.ansicht.Name = "ansicht"
        Me.ansicht.Size = New System.Drawing.Size(45, 13)
        Me.ansicht.TabIndex = 4
        Me.ansicht.Text = "Ansicht:"
        '
        'allgsettingsdesc
        '
        Me.allgsettingsdesc.AutoSize = True
        Me.allgsettingsdesc.Location = New System.Drawing.Point(8, 7)
        Me.allgsettingsdesc.Name = "allgsettingsdesc"
        Me.allgsettingsdesc.Size = New System.Drawing.Size(387, 13)
        Me.allgsettingsdesc.TabIndex = 3
        Me.allgsettingsdesc.Text = "Hier kannst du Hauptsächlich Optische und Grafische Einstellungen Vornehmen."
        '
        'ansichtoption
        '
        Me.ansichtoption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ansichtoption.FormattingEnabled = True
        Me.ansichtoption.Items.AddRange(New Object() {"Vollbild", "Fenster"})
        Me.ansichtoption.Location = New System.Drawing.Point(59, 35)
        Me.ansichtoption.Name = "ansichtoption"
        Me.ansichtoption.Size = New System.Drawing.Size(88, 21)
        Me.ansichtoption.TabIndex = 2
        Me.ansichtoption.Text = "Vollbild"
        '
        'settingsanwenden1
        '
        Me.settingsanwenden1.Location = New System.Drawing.Point(503, 219)
        Me.settingsanwenden1.Name = "settingsanwenden1"
        Me.settingsanwenden1.Size = New System.Drawing.Size(75, 23)
        Me.settingsanwenden1.TabIndex = 1
        Me.settingsanwenden1.Text = "Übernehmen"
        Me.settingsanwenden1.UseVisualStyleBackColor = True
        '
        'settingssound
        '
        Me.settingssound.Controls.Add(Me.soundeffekt)
        Me.settingssound.Controls.Add(Me.Button2)
        Me.settingssound.Controls.Add(Me.Label5)
        Me.settingssound.Controls.Add(Me.Label4)
        Me.settingssound.Controls.Add(Me.audiovolume)
        Me.settingssound.Controls.Add(Me.Label3)
        Me.settingssound.Controls.Add(Me.ComboBox1)
        Me.settingssound.Controls.Add(Me.Label2)
        Me.settingssound.Controls.Add(Me.Button1)
        Me.settingssound.Location = New System.Drawing.Point(4, 22)
        Me.settingssound.Name = "settingssound"
        Me.settingssound.Size = New System.Drawing.Size(586, 250)
        Me.settingssound.TabIndex = 2
        Me.settingssound.Text = "Sound Einstellungen"
        Me.settingssound.UseVisualStyleBackColor = True
        '
        'soundeffekt
        '
        Me.soundeffekt.AutoSize = True
        Me.soundeffekt.Checked = True
        Me.soundeffekt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.soundeffekt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.soundeffekt.Location = New System.Drawing.Point(11, 108)
        Me.soundeffekt.Name = "soundeffekt"
        Me.soundeffekt.Size = New System.Drawing.Size(195, 17)
        Me.soundeffekt.TabIndex = 10
        Me.soundeffekt.Text = "Bau und Klick Geräusche Aktivieren"
        Me.soundeffekt.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(237, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 21)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Abspielen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(12, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Mute"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(124, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "100%"
        '
        'audiovolume
        '
        Me.audiovolume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.audiovolume.Location = New System.Drawing.Point(11, 57)
        Me.audiovolume.Name = "audiovolume"
        Me.audiovolume.Size = New System.Drawing.Size(146, 45)
        Me.audiovolume.TabIndex = 6
        Me.audiovolume.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.audiovolume.Value = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Hintergrund Musik Lautstärke:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Track01", "Track02", "Track03", "Track04", "Track05", "Track06", "Track07", "Track08", "Track09", "Track10"})
        Me.ComboBox1.Location = New System.Drawing.Point(110, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 4
        Me.ComboBox1.Text = "--- Musik Wählen ---"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Hintergrund Musik:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(503, 219)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Übernehmen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'settingsaccount
        '
        Me.settingsaccount.Location = New System.Drawing.Point(4, 22)
        Me.settingsaccount.Name = "settingsaccount"
        Me.settingsaccount.Size = New System.Drawing.Size(586, 250)
        Me.settingsaccount.TabIndex = 3
        Me.settingsaccount.Text = "Account Einstellungen"
        Me.settingsaccount.UseVisualStyleBackColor = True
        '
        'settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 276)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "settings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.settingsallgemein.ResumeLayout(False)
        Me.settingsallgemein.PerformLayout()
        Me.settingssound.ResumeLayout(False)
        Me.settingssound.PerformLayout()
        CType(Me.audiovolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents settingsallgemein As System.Windows.Forms.TabPage
    Friend WithEvents settingssound As System.Windows.Forms.TabPage
    Friend WithEvents settingsaccount As System.Windows.Forms.TabPage
    Friend WithEvents settingsanwenden1 As System.Windows.Forms.Button
    Friend WithEvents allgsettingsdesc As System.Windows.Forms.Label
    Friend WithEvents ansichtoption As System.Windows.Forms.ComboBox
    Friend WithEvents ansicht As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ansichtauflosung As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents audiovolume As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents soundeffekt As System.Windows.Forms.CheckBox
End Class
