<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class holzfälleranlage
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
        Me.holzinterval = New System.Windows.Forms.ProgressBar()
        Me.dorfweibpicarbeitzuweisen = New System.Windows.Forms.PictureBox()
        Me.holzweibarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.holzweibarbeitweg = New System.Windows.Forms.Button()
        Me.holzweibarbeitzuweisen = New System.Windows.Forms.Button()
        Me.nahrungweibarbeitdesc = New System.Windows.Forms.Label()
        Me.holzweibarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.holzabbauzahl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.verfügbarearbeiter = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.anzahlarbeiterholz = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.anzahlholzdesc = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.holzclose = New System.Windows.Forms.Button()
        Me.holzdesc = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.securetimer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.holzweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.holzweibarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'holzinterval
        '
        Me.holzinterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.holzinterval.Location = New System.Drawing.Point(224, 210)
        Me.holzinterval.Maximum = 10
        Me.holzinterval.Name = "holzinterval"
        Me.holzinterval.Size = New System.Drawing.Size(260, 15)
        Me.holzinterval.TabIndex = 114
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
        Me.dorfweibpicarbeitzuweisen.TabIndex = 113
        Me.dorfweibpicarbeitzuweisen.TabStop = False
        '
        'holzweibarbeitweganzahl
        '
        Me.holzweibarbeitweganzahl.Location = New System.Drawing.Point(395, 266)
        Me.holzweibarbeitweganzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.holzweibarbeitweganzahl.Name = "holzweibarbeitweganzahl"
        Me.holzweibarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.holzweibarbeitweganzahl.TabIndex = 112
        '
        'holzweibarbeitweg
        '
        Me.holzweibarbeitweg.Enabled = False
        Me.holzweibarbeitweg.Location = New System.Drawing.Point(256, 266)
        Me.holzweibarbeitweg.Name = "holzweibarbeitweg"
        Me.holzweibarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.holzweibarbeitweg.TabIndex = 111
        Me.holzweibarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.holzweibarbeitweg.UseVisualStyleBackColor = True
        '
        'holzweibarbeitzuweisen
        '
        Me.holzweibarbeitzuweisen.Enabled = False
        Me.holzweibarbeitzuweisen.Location = New System.Drawing.Point(117, 266)
        Me.holzweibarbeitzuweisen.Name = "holzweibarbeitzuweisen"
        Me.holzweibarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.holzweibarbeitzuweisen.TabIndex = 110
        Me.holzweibarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.holzweibarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'nahrungweibarbeitdesc
        '
        Me.nahrungweibarbeitdesc.AutoSize = True
        Me.nahrungweibarbeitdesc.Location = New System.Drawing.Point(68, 250)
        Me.nahrungweibarbeitdesc.Name = "nahrungweibarbeitdesc"
        Me.nahrungweibarbeitdesc.Size = New System.Drawing.Size(247, 13)
        Me.nahrungweibarbeitdesc.TabIndex = 109
        Me.nahrungweibarbeitdesc.Text = "Wieviele weibliche Einwohner sollen Holz hacken?"
        '
        'holzweibarbeitanzahl
        '
        Me.holzweibarbeitanzahl.Location = New System.Drawing.Point(68, 266)
        Me.holzweibarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.holzweibarbeitanzahl.Name = "holzweibarbeitanzahl"
        Me.holzweibarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.holzweibarbeitanzahl.TabIndex = 108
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
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "Holz pro Arbeiter"
        '
        'holzabbauzahl
        '
        Me.holzabbauzahl.AutoSize = True
        Me.holzabbauzahl.Location = New System.Drawing.Point(325, 194)
        Me.holzabbauzahl.Name = "holzabbauzahl"
        Me.holzabbauzahl.Size = New System.Drawing.Size(19, 13)
        Me.holzabbauzahl.TabIndex = 105
        Me.holzabbauzahl.Text = "25"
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
        Me.verfügbarearbeiter.Location = New System.Drawing.Point(161, 217)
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
        Me.Label3.Size = New System.Drawing.Size(245, 13)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "weibliche Dorfbewohner in deiner Holzfälleranlage."
        '
        'anzahlarbeiterholz
        '
        Me.anzahlarbeiterholz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlarbeiterholz.ForeColor = System.Drawing.Color.Coral
        Me.anzahlarbeiterholz.Location = New System.Drawing.Point(99, 301)
        Me.anzahlarbeiterholz.Name = "anzahlarbeiterholz"
        Me.anzahlarbeiterholz.ReadOnly = True
        Me.anzahlarbeiterholz.Size = New System.Drawing.Size(54, 20)
        Me.anzahlarbeiterholz.TabIndex = 99
        Me.anzahlarbeiterholz.Text = "0"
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
        'anzahlholzdesc
        '
        Me.anzahlholzdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlholzdesc.ForeColor = System.Drawing.Color.Lime
        Me.anzahlholzdesc.Location = New System.Drawing.Point(161, 191)
        Me.anzahlholzdesc.Name = "anzahlholzdesc"
        Me.anzahlholzdesc.ReadOnly = True
        Me.anzahlholzdesc.Size = New System.Drawing.Size(54, 20)
        Me.anzahlholzdesc.TabIndex = 97
        Me.anzahlholzdesc.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 13)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Anzahl deiner Holfälleranlagen:"
        '
        'holzclose
        '
        Me.holzclose.Location = New System.Drawing.Point(398, 318)
        Me.holzclose.Name = "holzclose"
        Me.holzclose.Size = New System.Drawing.Size(84, 22)
        Me.holzclose.TabIndex = 95
        Me.holzclose.Text = "Schließen"
        Me.holzclose.UseVisualStyleBackColor = True
        '
        'holzdesc
        '
        Me.holzdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.holzdesc.Location = New System.Drawing.Point(202, 12)
        Me.holzdesc.Multiline = True
        Me.holzdesc.Name = "holzdesc"
        Me.holzdesc.ReadOnly = True
        Me.holzdesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.holzdesc.Size = New System.Drawing.Size(282, 173)
        Me.holzdesc.TabIndex = 94
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Axe_icon
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 173)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        '
        'holzfälleranlage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.holzinterval)
        Me.Controls.Add(Me.dorfweibpicarbeitzuweisen)
        Me.Controls.Add(Me.holzweibarbeitweganzahl)
        Me.Controls.Add(Me.holzweibarbeitweg)
        Me.Controls.Add(Me.holzweibarbeitzuweisen)
        Me.Controls.Add(Me.nahrungweibarbeitdesc)
        Me.Controls.Add(Me.holzweibarbeitanzahl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.holzabbauzahl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.verfügbarearbeiter)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.anzahlarbeiterholz)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.anzahlholzdesc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.holzclose)
        Me.Controls.Add(Me.holzdesc)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "holzfälleranlage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hölzfälleranlage - Information"
        Me.TopMost = True
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.holzweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.holzweibarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents holzinterval As System.Windows.Forms.ProgressBar
    Friend WithEvents dorfweibpicarbeitzuweisen As System.Windows.Forms.PictureBox
    Friend WithEvents holzweibarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents holzweibarbeitweg As System.Windows.Forms.Button
    Friend WithEvents holzweibarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents nahrungweibarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents holzweibarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents holzabbauzahl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents verfügbarearbeiter As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents anzahlarbeiterholz As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents anzahlholzdesc As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents holzclose As System.Windows.Forms.Button
    Friend WithEvents holzdesc As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents securetimer1 As System.Windows.Forms.Timer
End Class
