<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class goldmine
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(goldmine))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.goldminedesc = New System.Windows.Forms.TextBox()
        Me.goldmineclose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.anzahlgoldminedesc = New System.Windows.Forms.TextBox()
        Me.anzahlarbeitergoldmine = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.goldmannarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.goldmannarbeitweg = New System.Windows.Forms.Button()
        Me.goldmannarbeitzuweisen = New System.Windows.Forms.Button()
        Me.goldmannarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.verfügbarearbeiter = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.goldmannarbeitdesc = New System.Windows.Forms.Label()
        Me.securetimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.dorfmannpicarbeitzuweisen = New System.Windows.Forms.PictureBox()
        Me.goldinterval = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.goldabbauzahl = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goldmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goldmannarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfmannpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = Global.WarLegacy.My.Resources.Resources.Gold_mine
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 173)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'goldminedesc
        '
        Me.goldminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.goldminedesc.Location = New System.Drawing.Point(202, 12)
        Me.goldminedesc.Multiline = True
        Me.goldminedesc.Name = "goldminedesc"
        Me.goldminedesc.ReadOnly = True
        Me.goldminedesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.goldminedesc.Size = New System.Drawing.Size(282, 173)
        Me.goldminedesc.TabIndex = 1
        '
        'goldmineclose
        '
        Me.goldmineclose.Location = New System.Drawing.Point(398, 318)
        Me.goldmineclose.Name = "goldmineclose"
        Me.goldmineclose.Size = New System.Drawing.Size(84, 22)
        Me.goldmineclose.TabIndex = 34
        Me.goldmineclose.Text = "Schließen"
        Me.goldmineclose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Anzahl deiner Goldminen:"
        '
        'anzahlgoldminedesc
        '
        Me.anzahlgoldminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlgoldminedesc.ForeColor = System.Drawing.Color.Lime
        Me.anzahlgoldminedesc.Location = New System.Drawing.Point(142, 188)
        Me.anzahlgoldminedesc.Name = "anzahlgoldminedesc"
        Me.anzahlgoldminedesc.ReadOnly = True
        Me.anzahlgoldminedesc.Size = New System.Drawing.Size(54, 20)
        Me.anzahlgoldminedesc.TabIndex = 36
        Me.anzahlgoldminedesc.Text = "0"
        '
        'anzahlarbeitergoldmine
        '
        Me.anzahlarbeitergoldmine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anzahlarbeitergoldmine.ForeColor = System.Drawing.Color.Coral
        Me.anzahlarbeitergoldmine.Location = New System.Drawing.Point(99, 298)
        Me.anzahlarbeitergoldmine.Name = "anzahlarbeitergoldmine"
        Me.anzahlarbeitergoldmine.ReadOnly = True
        Me.anzahlarbeitergoldmine.Size = New System.Drawing.Size(54, 20)
        Me.anzahlarbeitergoldmine.TabIndex = 38
        Me.anzahlarbeitergoldmine.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 301)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Derzeit arbeiten"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(159, 301)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(206, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "männliche Dorfbewohner in deinen Minen."
        '
        'goldmannarbeitweganzahl
        '
        Me.goldmannarbeitweganzahl.Location = New System.Drawing.Point(395, 269)
        Me.goldmannarbeitweganzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.goldmannarbeitweganzahl.Name = "goldmannarbeitweganzahl"
        Me.goldmannarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.goldmannarbeitweganzahl.TabIndex = 62
        '
        'goldmannarbeitweg
        '
        Me.goldmannarbeitweg.Enabled = False
        Me.goldmannarbeitweg.Location = New System.Drawing.Point(256, 269)
        Me.goldmannarbeitweg.Name = "goldmannarbeitweg"
        Me.goldmannarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.goldmannarbeitweg.TabIndex = 61
        Me.goldmannarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.goldmannarbeitweg.UseVisualStyleBackColor = True
        '
        'goldmannarbeitzuweisen
        '
        Me.goldmannarbeitzuweisen.Enabled = False
        Me.goldmannarbeitzuweisen.Location = New System.Drawing.Point(117, 269)
        Me.goldmannarbeitzuweisen.Name = "goldmannarbeitzuweisen"
        Me.goldmannarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.goldmannarbeitzuweisen.TabIndex = 60
        Me.goldmannarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.goldmannarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'goldmannarbeitanzahl
        '
        Me.goldmannarbeitanzahl.Location = New System.Drawing.Point(68, 269)
        Me.goldmannarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.goldmannarbeitanzahl.Name = "goldmannarbeitanzahl"
        Me.goldmannarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.goldmannarbeitanzahl.TabIndex = 59
        '
        'verfügbarearbeiter
        '
        Me.verfügbarearbeiter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.verfügbarearbeiter.ForeColor = System.Drawing.Color.LimeGreen
        Me.verfügbarearbeiter.Location = New System.Drawing.Point(142, 214)
        Me.verfügbarearbeiter.Name = "verfügbarearbeiter"
        Me.verfügbarearbeiter.ReadOnly = True
        Me.verfügbarearbeiter.Size = New System.Drawing.Size(54, 20)
        Me.verfügbarearbeiter.TabIndex = 64
        Me.verfügbarearbeiter.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 217)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "Verfügbare Arbeiter:"
        '
        'goldmannarbeitdesc
        '
        Me.goldmannarbeitdesc.AutoSize = True
        Me.goldmannarbeitdesc.Location = New System.Drawing.Point(68, 247)
        Me.goldmannarbeitdesc.Name = "goldmannarbeitdesc"
        Me.goldmannarbeitdesc.Size = New System.Drawing.Size(269, 13)
        Me.goldmannarbeitdesc.TabIndex = 65
        Me.goldmannarbeitdesc.Text = "Wieviele männliche Einwohner sollen Gold beschaffen?"
        '
        'dorfmannpicarbeitzuweisen
        '
        Me.dorfmannpicarbeitzuweisen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfmannpicarbeitzuweisen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfmannpicarbeitzuweisen.Enabled = False
        Me.dorfmannpicarbeitzuweisen.Image = Global.WarLegacy.My.Resources.Resources.Male_User_256x256
        Me.dorfmannpicarbeitzuweisen.Location = New System.Drawing.Point(12, 239)
        Me.dorfmannpicarbeitzuweisen.Name = "dorfmannpicarbeitzuweisen"
        Me.dorfmannpicarbeitzuweisen.Size = New System.Drawing.Size(50, 50)
        Me.dorfmannpicarbeitzuweisen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfmannpicarbeitzuweisen.TabIndex = 66
        Me.dorfmannpicarbeitzuweisen.TabStop = False
        '
        'goldinterval
        '
        Me.goldinterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.goldinterval.Location = New System.Drawing.Point(224, 207)
        Me.goldinterval.Maximum = 10
        Me.goldinterval.Name = "goldinterval"
        Me.goldinterval.Size = New System.Drawing.Size(260, 15)
        Me.goldinterval.TabIndex = 67
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(221, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 13)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Produktion/Abbau:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(314, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "+"
        '
        'goldabbauzahl
        '
        Me.goldabbauzahl.AutoSize = True
        Me.goldabbauzahl.Location = New System.Drawing.Point(325, 191)
        Me.goldabbauzahl.Name = "goldabbauzahl"
        Me.goldabbauzahl.Size = New System.Drawing.Size(19, 13)
        Me.goldabbauzahl.TabIndex = 70
        Me.goldabbauzahl.Text = "25"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(406, 191)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "Gold "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(435, 191)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "/ 10 Sek"
        '
        'goldmine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 348)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.goldabbauzahl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.goldinterval)
        Me.Controls.Add(Me.dorfmannpicarbeitzuweisen)
        Me.Controls.Add(Me.goldmannarbeitdesc)
        Me.Controls.Add(Me.verfügbarearbeiter)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.goldmannarbeitweganzahl)
        Me.Controls.Add(Me.goldmannarbeitweg)
        Me.Controls.Add(Me.goldmannarbeitzuweisen)
        Me.Controls.Add(Me.goldmannarbeitanzahl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.anzahlarbeitergoldmine)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.anzahlgoldminedesc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.goldmineclose)
        Me.Controls.Add(Me.goldminedesc)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "goldmine"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Goldmine - Information"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goldmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goldmannarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfmannpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents goldminedesc As System.Windows.Forms.TextBox
    Friend WithEvents goldmineclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents anzahlgoldminedesc As System.Windows.Forms.TextBox
    Friend WithEvents anzahlarbeitergoldmine As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents goldmannarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents goldmannarbeitweg As System.Windows.Forms.Button
    Friend WithEvents goldmannarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents goldmannarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents verfügbarearbeiter As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents goldmannarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents securetimer1 As System.Windows.Forms.Timer
    Friend WithEvents dorfmannpicarbeitzuweisen As System.Windows.Forms.PictureBox
    Friend WithEvents goldinterval As System.Windows.Forms.ProgressBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents goldabbauzahl As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
