<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class steinmine
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.steininterval = New System.Windows.Forms.ProgressBar()
        Me.dorfweibpicarbeitzuweisen = New System.Windows.Forms.PictureBox()
        Me.steinmannarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.steinmannarbeitweg = New System.Windows.Forms.Button()
        Me.steinmannarbeitzuweisen = New System.Windows.Forms.Button()
        Me.nahrungweibarbeitdesc = New System.Windows.Forms.Label()
        Me.steinmannarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.steinabbauzahl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.verfügbarearbeiter = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.anzahlarbeitersteinmine = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.anzahlsteinminedesc = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.steinmineclose = New System.Windows.Forms.Button()
        Me.steinminedesc = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.securetimer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.steinmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.steinmannarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'steininterval
        '
        Me.steininterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.steininterval.Location = New System.Drawing.Point(224, 210)
        Me.steininterval.Maximum = 10
        Me.steininterval.Name = "steininterval"
        Me.steininterval.Size = New System.Drawing.Size(260, 15)
        Me.steininterval.TabIndex = 114
        '
        'dorfweibpicarbeitzuweisen
        '
        Me.dorfweibpicarbeitzuweisen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfweibpicarbeitzuweisen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfweibpicarbeitzuweisen.Enabled = False
        Me.dorfweibpicarbeitzuweisen.Image = My.Resources.Resources.Male_User_256x256
        Me.dorfweibpicarbeitzuweisen.Location = New System.Drawing.Point(12, 236)
        Me.dorfweibpicarbeitzuweisen.Name = "dorfweibpicarbeitzuweisen"
        Me.dorfweibpicarbeitzuweisen.Size = New System.Drawing.Size(50, 50)
        Me.dorfweibpicarbeitzuweisen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfweibpicarbeitzuweisen.TabIndex = 113
        Me.dorfweibpicarbeitzuweisen.TabStop = False
        '
        'steinmannarbeitweganzahl
        '
        Me.steinmannarbeitweganzahl.Location = New System.Drawing.Point(395, 266)
        Me.steinmannarbeitweganzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.steinmannarbeitweganzahl.Name = "steinmannarbeitweganzahl"
        Me.steinmannarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.steinmannarbeitweganzahl.TabIndex = 112
        '
        'steinmannarbeitweg
        '
        Me.steinmannarbeitweg.Enabled = False
        Me.steinmannarbeitweg.Location = New System.Drawing.Point(256, 266)
        Me.steinmannarbeitweg.Name = "steinmannarbeitweg"
        Me.steinmannarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.steinmannarbeitweg.TabIndex = 111
        Me.steinmannarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.steinmannarbeitweg.UseVisualStyleBackColor = True
        '
        'steinmannarbeitzuweisen
        '
        Me.steinmannarbeitzuweisen.Enabled = False
        Me.steinmannarbeitzuweisen.Location = New System.Drawing.Point(117, 266)
        Me.steinmannarbeitzuweisen.Name = "steinmannarbeitzuweisen"
        Me.steinmannarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.steinmannarbeitzuweisen.TabIndex = 110
        Me.steinmannarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.steinmannarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'nahrungweibarbeitdesc
        '
        Me.nahrungweibarbeitdesc.AutoSize = True
        Me.nahrungweibarbeitdesc.Location = New System.Drawing.Point(68, 250)
        Me.nahrungweibarbeitdesc.Name = "nahrungweibarbeitdesc"
        Me.nahrungweibarbeitdesc.Size = New System.Drawing.Size(262, 13)
        Me.nahrungweibarbeitdesc.TabIndex = 109
        Me.nahrungweibarbeitdesc.Text = "Wieviele weibliche Einwohner sollen Steine abbauen?"
        '
        'steinmannarbeitanzahl
        '
        Me.steinmannarbeitanzahl.Location = New System.Drawing.Point(68, 266)
        Me.steinmannarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.steinmannarbeitanzahl.Name = "steinmannarbeitanzahl"
        Me.steinmannarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.steinmannarbeitanzahl.TabIndex = 108
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(441, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "/10Sek"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(350, 194)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "Steine pro Arbeiter"
        '
        'steinabbauzahl
        '
        Me.steinabbauzahl.AutoSize = True
        Me.steinabbauzahl.Location = New System.Drawing.Point(325, 194)
        Me.steinabbauzahl.Name = "steinabbauzahl"
        Me.steinabbauzahl.Size = New System.Drawing.Size(19, 13)
        Me.steinabbauzahl.TabIndex = 105
        Me.steinabbauzahl.Text = "25"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(314, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "+"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(221, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 13)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Produktion/Abbau:"
        '
        'verfügbarearbeiter
        '
        Me.verfügbarearbeiter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.verfügbarearbeiter.ForeColor = System.Drawing.Color.LimeGreen
        Me.verfügbarearbeiter.Location = New System.Drawing.Point(142, 217)
        Me.verfügbarearbeiter.Name = "verfügbarearbeiter"
        Me.verfügbarearbeiter.ReadOnly = True
        Me.verfügbarearbeiter.Size = New System.Drawing.Size(54, 20)
        Me.verfügbarearbeiter.TabIndex = 102
        Me.verfügbarearbeiter.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Verfügbare Arbeiter:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(159, 304)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(223, 13)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "männliche Dorfbewohner in deinen Steinmine."
        '
        'anzahlarbeitersteinmine
        '
        Me.anzahlarbeitersteinmine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlarbeitersteinmine.ForeColor = System.Drawing.Color.Coral
        Me.anzahlarbeitersteinmine.Location = New System.Drawing.Point(99, 301)
        Me.anzahlarbeitersteinmine.Name = "anzahlarbeitersteinmine"
        Me.anzahlarbeitersteinmine.ReadOnly = True
        Me.anzahlarbeitersteinmine.Size = New System.Drawing.Size(54, 20)
        Me.anzahlarbeitersteinmine.TabIndex = 99
        Me.anzahlarbeitersteinmine.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Derzeit arbeiten"
        '
        'anzahlsteinminedesc
        '
        Me.anzahlsteinminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlsteinminedesc.ForeColor = System.Drawing.Color.Lime
        Me.anzahlsteinminedesc.Location = New System.Drawing.Point(142, 191)
        Me.anzahlsteinminedesc.Name = "anzahlsteinminedesc"
        Me.anzahlsteinminedesc.ReadOnly = True
        Me.anzahlsteinminedesc.Size = New System.Drawing.Size(54, 20)
        Me.anzahlsteinminedesc.TabIndex = 97
        Me.anzahlsteinminedesc.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 13)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Anzahl deiner Steinmine:"
        '
        'steinmineclose
        '
        Me.steinmineclose.Location = New System.Drawing.Point(398, 318)
        Me.steinmineclose.Name = "steinmineclose"
        Me.steinmineclose.Size = New System.Drawing.Size(84, 22)
        Me.steinmineclose.TabIndex = 95
        Me.steinmineclose.Text = "Schließen"
        Me.steinmineclose.UseVisualStyleBackColor = True
        '
        'steinminedesc
        '
        Me.steinminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.steinminedesc.Location = New System.Drawing.Point(202, 12)
        Me.steinminedesc.Multiline = True
        Me.steinminedesc.Name = "steinminedesc"
        Me.steinminedesc.ReadOnly = True
        Me.steinminedesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.steinminedesc.Size = New System.Drawing.Size(282, 173)
        Me.steinminedesc.TabIndex = 94
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Steinmine
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 173)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        '
        'securetimer1
        '
        '
        'steinmine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.steininterval)
        Me.Controls.Add(Me.dorfweibpicarbeitzuweisen)
        Me.Controls.Add(Me.steinmannarbeitweganzahl)
        Me.Controls.Add(Me.steinmannarbeitweg)
        Me.Controls.Add(Me.steinmannarbeitzuweisen)
        Me.Controls.Add(Me.nahrungweibarbeitdesc)
        Me.Controls.Add(Me.steinmannarbeitanzahl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.steinabbauzahl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.verfügbarearbeiter)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.anzahlarbeitersteinmine)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.anzahlsteinminedesc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.steinmineclose)
        Me.Controls.Add(Me.steinminedesc)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "steinmine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Steinmine - Information"
        Me.TopMost = True
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.steinmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.steinmannarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents steininterval As System.Windows.Forms.ProgressBar
    Friend WithEvents dorfweibpicarbeitzuweisen As System.Windows.Forms.PictureBox
    Friend WithEvents steinmannarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents steinmannarbeitweg As System.Windows.Forms.Button
    Friend WithEvents steinmannarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents nahrungweibarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents steinmannarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents steinabbauzahl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents verfügbarearbeiter As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents anzahlarbeitersteinmine As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents anzahlsteinminedesc As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents steinmineclose As System.Windows.Forms.Button
    Friend WithEvents steinminedesc As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents securetimer1 As System.Windows.Forms.Timer
End Class
