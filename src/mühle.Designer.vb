<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mühle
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
        Me.securetimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mühledesc = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.mühleabbauzahl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.verfügbarearbeiter = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.anzahlarbeitermühle = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.anzahlmühledesc = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mühleclose = New System.Windows.Forms.Button()
        Me.dorfweibpicarbeitzuweisen = New System.Windows.Forms.PictureBox()
        Me.nahrungweibarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.nahrungweibarbeitweg = New System.Windows.Forms.Button()
        Me.nahrungweibarbeitzuweisen = New System.Windows.Forms.Button()
        Me.nahrungweibarbeitdesc = New System.Windows.Forms.Label()
        Me.nahrungweibarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.mühleinterval = New System.Windows.Forms.ProgressBar()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nahrungweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nahrungweibarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'securetimer1
        '
        '
        'mühledesc
        '
        Me.mühledesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mühledesc.Location = New System.Drawing.Point(202, 12)
        Me.mühledesc.Multiline = True
        Me.mühledesc.Name = "mühledesc"
        Me.mühledesc.ReadOnly = True
        Me.mühledesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mühledesc.Size = New System.Drawing.Size(282, 173)
        Me.mühledesc.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Windmill_256x256
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 173)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(441, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "/10Sek"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(395, 193)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Nahrung"
        '
        'mühleabbauzahl
        '
        Me.mühleabbauzahl.AutoSize = True
        Me.mühleabbauzahl.Location = New System.Drawing.Point(325, 194)
        Me.mühleabbauzahl.Name = "mühleabbauzahl"
        Me.mühleabbauzahl.Size = New System.Drawing.Size(19, 13)
        Me.mühleabbauzahl.TabIndex = 83
        Me.mühleabbauzahl.Text = "25"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(314, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 82
        Me.Label6.Text = "+"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(221, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 13)
        Me.Label5.TabIndex = 81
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
        Me.verfügbarearbeiter.TabIndex = 80
        Me.verfügbarearbeiter.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Verfügbare Arbeiter:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(159, 304)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 13)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "weibliche Dorfbewohner in deinen Mühle."
        '
        'anzahlarbeitermühle
        '
        Me.anzahlarbeitermühle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlarbeitermühle.ForeColor = System.Drawing.Color.Coral
        Me.anzahlarbeitermühle.Location = New System.Drawing.Point(99, 301)
        Me.anzahlarbeitermühle.Name = "anzahlarbeitermühle"
        Me.anzahlarbeitermühle.ReadOnly = True
        Me.anzahlarbeitermühle.Size = New System.Drawing.Size(54, 20)
        Me.anzahlarbeitermühle.TabIndex = 77
        Me.anzahlarbeitermühle.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Derzeit arbeiten"
        '
        'anzahlmühledesc
        '
        Me.anzahlmühledesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlmühledesc.ForeColor = System.Drawing.Color.Lime
        Me.anzahlmühledesc.Location = New System.Drawing.Point(142, 191)
        Me.anzahlmühledesc.Name = "anzahlmühledesc"
        Me.anzahlmühledesc.ReadOnly = True
        Me.anzahlmühledesc.Size = New System.Drawing.Size(54, 20)
        Me.anzahlmühledesc.TabIndex = 75
        Me.anzahlmühledesc.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Anzahl deiner Mühlen:"
        '
        'mühleclose
        '
        Me.mühleclose.Location = New System.Drawing.Point(398, 318)
        Me.mühleclose.Name = "mühleclose"
        Me.mühleclose.Size = New System.Drawing.Size(84, 22)
        Me.mühleclose.TabIndex = 73
        Me.mühleclose.Text = "Schließen"
        Me.mühleclose.UseVisualStyleBackColor = True
        '
        'dorfweibpicarbeitzuweisen
        '
        Me.dorfweibpicarbeitzuweisen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfweibpicarbeitzuweisen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfweibpicarbeitzuweisen.Enabled = False
        Me.dorfweibpicarbeitzuweisen.Image = My.Resources.Resources.Female_User_256x256
        Me.dorfweibpicarbeitzuweisen.Location = New System.Drawing.Point(12, 236)
        Me.dorfweibpicarbeitzuweisen.Name = "dorfweibpicarbeitzuweisen"
        Me.dorfweibpicarbeitzuweisen.Size = New System.Drawing.Size(50, 50)
        Me.dorfweibpicarbeitzuweisen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfweibpicarbeitzuweisen.TabIndex = 91
        Me.dorfweibpicarbeitzuweisen.TabStop = False
        '
        'nahrungweibarbeitweganzahl
        '
        Me.nahrungweibarbeitweganzahl.Location = New System.Drawing.Point(395, 266)
        Me.nahrungweibarbeitweganzahl.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nahrungweibarbeitweganzahl.Name = "nahrungweibarbeitweganzahl"
        Me.nahrungweibarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.nahrungweibarbeitweganzahl.TabIndex = 90
        '
        'nahrungweibarbeitweg
        '
        Me.nahrungweibarbeitweg.Enabled = False
        Me.nahrungweibarbeitweg.Location = New System.Drawing.Point(256, 266)
        Me.nahrungweibarbeitweg.Name = "nahrungweibarbeitweg"
        Me.nahrungweibarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.nahrungweibarbeitweg.TabIndex = 89
        Me.nahrungweibarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.nahrungweibarbeitweg.UseVisualStyleBackColor = True
        '
        'nahrungweibarbeitzuweisen
        '
        Me.nahrungweibarbeitzuweisen.Enabled = False
        Me.nahrungweibarbeitzuweisen.Location = New System.Drawing.Point(117, 266)
        Me.nahrungweibarbeitzuweisen.Name = "nahrungweibarbeitzuweisen"
        Me.nahrungweibarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.nahrungweibarbeitzuweisen.TabIndex = 88
        Me.nahrungweibarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.nahrungweibarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'nahrungweibarbeitdesc
        '
        Me.nahrungweibarbeitdesc.AutoSize = True
        Me.nahrungweibarbeitdesc.Location = New System.Drawing.Point(68, 250)
        Me.nahrungweibarbeitdesc.Name = "nahrungweibarbeitdesc"
        Me.nahrungweibarbeitdesc.Size = New System.Drawing.Size(284, 13)
        Me.nahrungweibarbeitdesc.TabIndex = 87
        Me.nahrungweibarbeitdesc.Text = "Wieviele weibliche Einwohner sollen Nahrung beschaffen?"
        '
        'nahrungweibarbeitanzahl
        '
        Me.nahrungweibarbeitanzahl.Location = New System.Drawing.Point(68, 266)
        Me.nahrungweibarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nahrungweibarbeitanzahl.Name = "nahrungweibarbeitanzahl"
        Me.nahrungweibarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.nahrungweibarbeitanzahl.TabIndex = 86
        '
        'mühleinterval
        '
        Me.mühleinterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mühleinterval.Location = New System.Drawing.Point(224, 210)
        Me.mühleinterval.Maximum = 10
        Me.mühleinterval.Name = "mühleinterval"
        Me.mühleinterval.Size = New System.Drawing.Size(260, 15)
        Me.mühleinterval.TabIndex = 92
        '
        'mühle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.mühleinterval)
        Me.Controls.Add(Me.dorfweibpicarbeitzuweisen)
        Me.Controls.Add(Me.nahrungweibarbeitweganzahl)
        Me.Controls.Add(Me.nahrungweibarbeitweg)
        Me.Controls.Add(Me.nahrungweibarbeitzuweisen)
        Me.Controls.Add(Me.nahrungweibarbeitdesc)
        Me.Controls.Add(Me.nahrungweibarbeitanzahl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.mühleabbauzahl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.verfügbarearbeiter)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.anzahlarbeitermühle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.anzahlmühledesc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.mühleclose)
        Me.Controls.Add(Me.mühledesc)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "mühle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mühle - Information"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nahrungweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nahrungweibarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents securetimer1 As System.Windows.Forms.Timer
    Friend WithEvents mühledesc As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents mühleabbauzahl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents verfügbarearbeiter As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents anzahlarbeitermühle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents anzahlmühledesc As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mühleclose As System.Windows.Forms.Button
    Friend WithEvents dorfweibpicarbeitzuweisen As System.Windows.Forms.PictureBox
    Friend WithEvents nahrungweibarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents nahrungweibarbeitweg As System.Windows.Forms.Button
    Friend WithEvents nahrungweibarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents nahrungweibarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents nahrungweibarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents mühleinterval As System.Windows.Forms.ProgressBar
End Class
