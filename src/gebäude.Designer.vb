Partial Class gebäude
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.wohnhauspic = New System.Windows.Forms.PictureBox()
        Me.wohnhausdesc = New System.Windows.Forms.TextBox()
        Me.wohnhausstatus = New System.Windows.Forms.ProgressBar()
        Me.wohnhausanzahl = New System.Windows.Forms.Label()
        Me.wohnhausbau = New System.Windows.Forms.Button()
        Me.mühlepic = New System.Windows.Forms.PictureBox()
        Me.mühledesc = New System.Windows.Forms.TextBox()
        Me.mühlestatus = New System.Windows.Forms.ProgressBar()
        Me.mühlenanzahl = New System.Windows.Forms.Label()
        Me.mühlebau = New System.Windows.Forms.Button()
        Me.goldminepic = New System.Windows.Forms.PictureBox()
        Me.goldminedesc = New System.Windows.Forms.TextBox()
        Me.goldminestatus = New System.Windows.Forms.ProgressBar()
        Me.goldmineanzahl = New System.Windows.Forms.Label()
        Me.goldminebau = New System.Windows.Forms.Button()
        Me.steinminepic = New System.Windows.Forms.PictureBox()
        Me.steinminedesc = New System.Windows.Forms.TextBox()
        Me.steinminestatus = New System.Windows.Forms.ProgressBar()
        Me.steinmineanzahl = New System.Windows.Forms.Label()
        Me.steinminebau = New System.Windows.Forms.Button()
        Me.holzpic = New System.Windows.Forms.PictureBox()
        Me.holzdesc = New System.Windows.Forms.TextBox()
        Me.holzstatus = New System.Windows.Forms.ProgressBar()
        Me.holzanzahl = New System.Windows.Forms.Label()
        Me.holzbau = New System.Windows.Forms.Button()
        Me.gebäudeclose = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.kasernepic = New System.Windows.Forms.PictureBox()
        Me.kasernedesc = New System.Windows.Forms.TextBox()
        Me.kasernestatus = New System.Windows.Forms.ProgressBar()
        Me.kaserneanzahl = New System.Windows.Forms.Label()
        Me.kasernebau = New System.Windows.Forms.Button()
        Me.maschinedesc = New System.Windows.Forms.TextBox()
        Me.airportdesc = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.forschungpic = New System.Windows.Forms.PictureBox()
        Me.forschungdesc = New System.Windows.Forms.TextBox()
        Me.forschungstatus = New System.Windows.Forms.ProgressBar()
        Me.forschunganzahl = New System.Windows.Forms.Label()
        Me.forschungbau = New System.Windows.Forms.Button()
        Me.unipic = New System.Windows.Forms.PictureBox()
        Me.unidesc = New System.Windows.Forms.TextBox()
        Me.unistatus = New System.Windows.Forms.ProgressBar()
        Me.unianzahl = New System.Windows.Forms.Label()
        Me.unibau = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.securitytimer = New System.Windows.Forms.Timer(Me.components)
        Me.wohnhaustimer = New System.Windows.Forms.Timer(Me.components)
        Me.mühletimer = New System.Windows.Forms.Timer(Me.components)
        Me.goldminetimer = New System.Windows.Forms.Timer(Me.components)
        Me.steinminetimer = New System.Windows.Forms.Timer(Me.components)
        Me.holztimer = New System.Windows.Forms.Timer(Me.components)
        Me.kasernetimer = New System.Windows.Forms.Timer(Me.components)
        Me.forschungtimer = New System.Windows.Forms.Timer(Me.components)
        Me.unitimer = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.wohnhauspic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mühlepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goldminepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.steinminepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.holzpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kasernepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.forschungpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unipic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(584, 588)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.wohnhauspic)
        Me.TabPage1.Controls.Add(Me.wohnhausdesc)
        Me.TabPage1.Controls.Add(Me.wohnhausstatus)
        Me.TabPage1.Controls.Add(Me.wohnhausanzahl)
        Me.TabPage1.Controls.Add(Me.wohnhausbau)
        Me.TabPage1.Controls.Add(Me.mühlepic)
        Me.TabPage1.Controls.Add(Me.mühledesc)
        Me.TabPage1.Controls.Add(Me.mühlestatus)
        Me.TabPage1.Controls.Add(Me.mühlenanzahl)
        Me.TabPage1.Controls.Add(Me.mühlebau)
        Me.TabPage1.Controls.Add(Me.goldminepic)
        Me.TabPage1.Controls.Add(Me.goldminedesc)
        Me.TabPage1.Controls.Add(Me.goldminestatus)
        Me.TabPage1.Controls.Add(Me.goldmineanzahl)
        Me.TabPage1.Controls.Add(Me.goldminebau)
        Me.TabPage1.Controls.Add(Me.steinminepic)
        Me.TabPage1.Controls.Add(Me.steinminedesc)
        Me.TabPage1.Controls.Add(Me.steinminestatus)
        Me.TabPage1.Controls.Add(Me.steinmineanzahl)
        Me.TabPage1.Controls.Add(Me.steinminebau)
        Me.TabPage1.Controls.Add(Me.holzpic)
        Me.TabPage1.Controls.Add(Me.holzdesc)
        Me.TabPage1.Controls.Add(Me.holzstatus)
        Me.TabPage1.Controls.Add(Me.holzanzahl)
        Me.TabPage1.Controls.Add(Me.holzbau)
        Me.TabPage1.Controls.Add(Me.gebäudeclose)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(576, 562)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Wirtschaft"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.kasernepic)
        Me.TabPage2.Controls.Add(Me.kasernedesc)
        Me.TabPage2.Controls.Add(Me.kasernestatus)
        Me.TabPage2.Controls.Add(Me.kaserneanzahl)
        Me.TabPage2.Controls.Add(Me.kasernebau)
        Me.TabPage2.Controls.Add(Me.maschinedesc)
        Me.TabPage2.Controls.Add(Me.airportdesc)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(576, 562)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Militär"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.forschungpic)
        Me.TabPage3.Controls.Add(Me.forschungdesc)
        Me.TabPage3.Controls.Add(Me.forschungstatus)
        Me.TabPage3.Controls.Add(Me.forschunganzahl)
        Me.TabPage3.Controls.Add(Me.forschungbau)
        Me.TabPage3.Controls.Add(Me.unipic)
        Me.TabPage3.Controls.Add(Me.unidesc)
        Me.TabPage3.Controls.Add(Me.unistatus)
        Me.TabPage3.Controls.Add(Me.unianzahl)
        Me.TabPage3.Controls.Add(Me.unibau)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(576, 562)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Soziales"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'wohnhauspic
        '
        Me.wohnhauspic.Image = Global.WarLegacy.My.Resources.Resources.Village_256x256
        Me.wohnhauspic.Location = New System.Drawing.Point(6, 6)
        Me.wohnhauspic.Name = "wohnhauspic"
        Me.wohnhauspic.Size = New System.Drawing.Size(96, 96)
        Me.wohnhauspic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.wohnhauspic.TabIndex = 0
        Me.wohnhauspic.TabStop = False
        '
        'wohnhausdesc
        '
        Me.wohnhausdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.wohnhausdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wohnhausdesc.Location = New System.Drawing.Point(108, 6)
        Me.wohnhausdesc.Multiline = True
        Me.wohnhausdesc.Name = "wohnhausdesc"
        Me.wohnhausdesc.ReadOnly = True
        Me.wohnhausdesc.Size = New System.Drawing.Size(376, 72)
        Me.wohnhausdesc.TabIndex = 1
        '
        'wohnhausstatus
        '
        Me.wohnhausstatus.Location = New System.Drawing.Point(108, 84)
        Me.wohnhausstatus.Name = "wohnhausstatus"
        Me.wohnhausstatus.Size = New System.Drawing.Size(376, 18)
        Me.wohnhausstatus.TabIndex = 2
        '
        'wohnhausanzahl
        '
        Me.wohnhausanzahl.AutoSize = True
        Me.wohnhausanzahl.Location = New System.Drawing.Point(490, 16)
        Me.wohnhausanzahl.Name = "wohnhausanzahl"
        Me.wohnhausanzahl.Size = New System.Drawing.Size(13, 13)
        Me.wohnhausanzahl.TabIndex = 3
        Me.wohnhausanzahl.Text = "1"
        '
        'wohnhausbau
        '
        Me.wohnhausbau.Location = New System.Drawing.Point(490, 79)
        Me.wohnhausbau.Name = "wohnhausbau"
        Me.wohnhausbau.Size = New System.Drawing.Size(75, 23)
        Me.wohnhausbau.TabIndex = 4
        Me.wohnhausbau.Text = "Bauen"
        Me.wohnhausbau.UseVisualStyleBackColor = True
        '
        'mühlepic
        '
        Me.mühlepic.Image = Global.WarLegacy.My.Resources.Resources.Windmill_256x256
        Me.mühlepic.Location = New System.Drawing.Point(6, 110)
        Me.mühlepic.Name = "mühlepic"
        Me.mühlepic.Size = New System.Drawing.Size(96, 96)
        Me.mühlepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.mühlepic.TabIndex = 5
        Me.mühlepic.TabStop = False
        '
        'mühledesc
        '
        Me.mühledesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.mühledesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mühledesc.Location = New System.Drawing.Point(108, 110)
        Me.mühledesc.Multiline = True
        Me.mühledesc.Name = "mühledesc"
        Me.mühledesc.ReadOnly = True
        Me.mühledesc.Size = New System.Drawing.Size(376, 72)
        Me.mühledesc.TabIndex = 6
        '
        'mühlestatus
        '
        Me.mühlestatus.Location = New System.Drawing.Point(108, 188)
        Me.mühlestatus.Name = "mühlestatus"
        Me.mühlestatus.Size = New System.Drawing.Size(376, 18)
        Me.mühlestatus.TabIndex = 7
        '
        'mühlenanzahl
        '
        Me.mühlenanzahl.AutoSize = True
        Me.mühlenanzahl.Location = New System.Drawing.Point(490, 120)
        Me.mühlenanzahl.Name = "mühlenanzahl"
        Me.mühlenanzahl.Size = New System.Drawing.Size(13, 13)
        Me.mühlenanzahl.TabIndex = 8
        Me.mühlenanzahl.Text = "0"
        '
        'mühlebau
        '
        Me.mühlebau.Location = New System.Drawing.Point(490, 183)
        Me.mühlebau.Name = "mühlebau"
        Me.mühlebau.Size = New System.Drawing.Size(75, 23)
        Me.mühlebau.TabIndex = 9
        Me.mühlebau.Text = "Bauen"
        Me.mühlebau.UseVisualStyleBackColor = True
        '
        'goldminepic
        '
        Me.goldminepic.Image = Global.WarLegacy.My.Resources.Resources.Gold_mine
        Me.goldminepic.Location = New System.Drawing.Point(6, 214)
        Me.goldminepic.Name = "goldminepic"
        Me.goldminepic.Size = New System.Drawing.Size(96, 96)
        Me.goldminepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.goldminepic.TabIndex = 10
        Me.goldminepic.TabStop = False
        '
        'goldminedesc
        '
        Me.goldminedesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.goldminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.goldminedesc.Location = New System.Drawing.Point(108, 214)
        Me.goldminedesc.Multiline = True
        Me.goldminedesc.Name = "goldminedesc"
        Me.goldminedesc.ReadOnly = True
        Me.goldminedesc.Size = New System.Drawing.Size(376, 72)
        Me.goldminedesc.TabIndex = 11
        '
        'goldminestatus
        '
        Me.goldminestatus.Location = New System.Drawing.Point(108, 292)
        Me.goldminestatus.Name = "goldminestatus"
        Me.goldminestatus.Size = New System.Drawing.Size(376, 18)
        Me.goldminestatus.TabIndex = 12
        '
        'goldmineanzahl
        '
        Me.goldmineanzahl.AutoSize = True
        Me.goldmineanzahl.Location = New System.Drawing.Point(490, 224)
        Me.goldmineanzahl.Name = "goldmineanzahl"
        Me.goldmineanzahl.Size = New System.Drawing.Size(13, 13)
        Me.goldmineanzahl.TabIndex = 13
        Me.goldmineanzahl.Text = "0"
        '
        'goldminebau
        '
        Me.goldminebau.Location = New System.Drawing.Point(490, 287)
        Me.goldminebau.Name = "goldminebau"
        Me.goldminebau.Size = New System.Drawing.Size(75, 23)
        Me.goldminebau.TabIndex = 14
        Me.goldminebau.Text = "Bauen"
        Me.goldminebau.UseVisualStyleBackColor = True
        '
        'steinminepic
        '
        Me.steinminepic.Image = Global.WarLegacy.My.Resources.Resources.Steinmine
        Me.steinminepic.Location = New System.Drawing.Point(6, 318)
        Me.steinminepic.Name = "steinminepic"
        Me.steinminepic.Size = New System.Drawing.Size(96, 96)
        Me.steinminepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.steinminepic.TabIndex = 15
        Me.steinminepic.TabStop = False
        '
        'steinminedesc
        '
        Me.steinminedesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.steinminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.steinminedesc.Location = New System.Drawing.Point(108, 318)
        Me.steinminedesc.Multiline = True
        Me.steinminedesc.Name = "steinminedesc"
        Me.steinminedesc.ReadOnly = True
        Me.steinminedesc.Size = New System.Drawing.Size(376, 72)
        Me.steinminedesc.TabIndex = 16
        '
        'steinminestatus
        '
        Me.steinminestatus.Location = New System.Drawing.Point(108, 396)
        Me.steinminestatus.Name = "steinminestatus"
        Me.steinminestatus.Size = New System.Drawing.Size(376, 18)
        Me.steinminestatus.TabIndex = 17
        '
        'steinmineanzahl
        '
        Me.steinmineanzahl.AutoSize = True
        Me.steinmineanzahl.Location = New System.Drawing.Point(490, 328)
        Me.steinmineanzahl.Name = "steinmineanzahl"
        Me.steinmineanzahl.Size = New System.Drawing.Size(13, 13)
        Me.steinmineanzahl.TabIndex = 18
        Me.steinmineanzahl.Text = "0"
        '
        'steinminebau
        '
        Me.steinminebau.Location = New System.Drawing.Point(490, 391)
        Me.steinminebau.Name = "steinminebau"
        Me.steinminebau.Size = New System.Drawing.Size(75, 23)
        Me.steinminebau.TabIndex = 19
        Me.steinminebau.Text = "Bauen"
        Me.steinminebau.UseVisualStyleBackColor = True
        '
        'holzpic
        '
        Me.holzpic.Image = Global.WarLegacy.My.Resources.Resources.Axe_icon
        Me.holzpic.Location = New System.Drawing.Point(6, 422)
        Me.holzpic.Name = "holzpic"
        Me.holzpic.Size = New System.Drawing.Size(96, 96)
        Me.holzpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.holzpic.TabIndex = 20
        Me.holzpic.TabStop = False
        '
        'holzdesc
        '
        Me.holzdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.holzdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.holzdesc.Location = New System.Drawing.Point(108, 422)
        Me.holzdesc.Multiline = True
        Me.holzdesc.Name = "holzdesc"
        Me.holzdesc.ReadOnly = True
        Me.holzdesc.Size = New System.Drawing.Size(376, 72)
        Me.holzdesc.TabIndex = 21
        '
        'holzstatus
        '
        Me.holzstatus.Location = New System.Drawing.Point(108, 500)
        Me.holzstatus.Name = "holzstatus"
        Me.holzstatus.Size = New System.Drawing.Size(376, 18)
        Me.holzstatus.TabIndex = 22
        '
        'holzanzahl
        '
        Me.holzanzahl.AutoSize = True
        Me.holzanzahl.Location = New System.Drawing.Point(490, 432)
        Me.holzanzahl.Name = "holzanzahl"
        Me.holzanzahl.Size = New System.Drawing.Size(13, 13)
        Me.holzanzahl.TabIndex = 23
        Me.holzanzahl.Text = "0"
        '
        'holzbau
        '
        Me.holzbau.Location = New System.Drawing.Point(490, 495)
        Me.holzbau.Name = "holzbau"
        Me.holzbau.Size = New System.Drawing.Size(75, 23)
        Me.holzbau.TabIndex = 24
        Me.holzbau.Text = "Bauen"
        Me.holzbau.UseVisualStyleBackColor = True
        '
        'gebäudeclose
        '
        Me.gebäudeclose.Location = New System.Drawing.Point(490, 530)
        Me.gebäudeclose.Name = "gebäudeclose"
        Me.gebäudeclose.Size = New System.Drawing.Size(75, 23)
        Me.gebäudeclose.TabIndex = 25
        Me.gebäudeclose.Text = "Schließen"
        Me.gebäudeclose.UseVisualStyleBackColor = True
        '
        'kasernepic
        '
        Me.kasernepic.Image = Global.WarLegacy.My.Resources.Resources.Barracks_icon
        Me.kasernepic.Location = New System.Drawing.Point(6, 6)
        Me.kasernepic.Name = "kasernepic"
        Me.kasernepic.Size = New System.Drawing.Size(96, 96)
        Me.kasernepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.kasernepic.TabIndex = 26
        Me.kasernepic.TabStop = False
        '
        'kasernedesc
        '
        Me.kasernedesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.kasernedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasernedesc.Location = New System.Drawing.Point(108, 6)
        Me.kasernedesc.Multiline = True
        Me.kasernedesc.Name = "kasernedesc"
        Me.kasernedesc.ReadOnly = True
        Me.kasernedesc.Size = New System.Drawing.Size(376, 72)
        Me.kasernedesc.TabIndex = 27
        '
        'kasernestatus
        '
        Me.kasernestatus.Location = New System.Drawing.Point(108, 84)
        Me.kasernestatus.Name = "kasernestatus"
        Me.kasernestatus.Size = New System.Drawing.Size(376, 18)
        Me.kasernestatus.TabIndex = 28
        '
        'kaserneanzahl
        '
        Me.kaserneanzahl.AutoSize = True
        Me.kaserneanzahl.Location = New System.Drawing.Point(490, 16)
        Me.kaserneanzahl.Name = "kaserneanzahl"
        Me.kaserneanzahl.Size = New System.Drawing.Size(13, 13)
        Me.kaserneanzahl.TabIndex = 29
        Me.kaserneanzahl.Text = "0"
        '
        'kasernebau
        '
        Me.kasernebau.Location = New System.Drawing.Point(490, 79)
        Me.kasernebau.Name = "kasernebau"
        Me.kasernebau.Size = New System.Drawing.Size(75, 23)
        Me.kasernebau.TabIndex = 30
        Me.kasernebau.Text = "Bauen"
        Me.kasernebau.UseVisualStyleBackColor = True
        '
        'maschinedesc
        '
        Me.maschinedesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.maschinedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.maschinedesc.Location = New System.Drawing.Point(108, 110)
        Me.maschinedesc.Multiline = True
        Me.maschinedesc.Name = "maschinedesc"
        Me.maschinedesc.ReadOnly = True
        Me.maschinedesc.Size = New System.Drawing.Size(460, 96)
        Me.maschinedesc.TabIndex = 31
        '
        'airportdesc
        '
        Me.airportdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.airportdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.airportdesc.Location = New System.Drawing.Point(108, 214)
        Me.airportdesc.Multiline = True
        Me.airportdesc.Name = "airportdesc"
        Me.airportdesc.ReadOnly = True
        Me.airportdesc.Size = New System.Drawing.Size(460, 96)
        Me.airportdesc.TabIndex = 32
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(490, 530)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "Schließen"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'forschungpic
        '
        Me.forschungpic.Image = Global.WarLegacy.My.Resources.Resources.Bldg_Blds_AirforceResearch_01_SW_icon
        Me.forschungpic.Location = New System.Drawing.Point(6, 6)
        Me.forschungpic.Name = "forschungpic"
        Me.forschungpic.Size = New System.Drawing.Size(96, 96)
        Me.forschungpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.forschungpic.TabIndex = 34
        Me.forschungpic.TabStop = False
        '
        'forschungdesc
        '
        Me.forschungdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.forschungdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.forschungdesc.Location = New System.Drawing.Point(108, 6)
        Me.forschungdesc.Multiline = True
        Me.forschungdesc.Name = "forschungdesc"
        Me.forschungdesc.ReadOnly = True
        Me.forschungdesc.Size = New System.Drawing.Size(376, 72)
        Me.forschungdesc.TabIndex = 35
        '
        'forschungstatus
        '
        Me.forschungstatus.Location = New System.Drawing.Point(108, 84)
        Me.forschungstatus.Name = "forschungstatus"
        Me.forschungstatus.Size = New System.Drawing.Size(376, 18)
        Me.forschungstatus.TabIndex = 36
        '
        'forschunganzahl
        '
        Me.forschunganzahl.AutoSize = True
        Me.forschunganzahl.Location = New System.Drawing.Point(490, 16)
        Me.forschunganzahl.Name = "forschunganzahl"
        Me.forschunganzahl.Size = New System.Drawing.Size(13, 13)
        Me.forschunganzahl.TabIndex = 37
        Me.forschunganzahl.Text = "0"
        '
        'forschungbau
        '
        Me.forschungbau.Location = New System.Drawing.Point(490, 79)
        Me.forschungbau.Name = "forschungbau"
        Me.forschungbau.Size = New System.Drawing.Size(75, 23)
        Me.forschungbau.TabIndex = 38
        Me.forschungbau.Text = "Bauen"
        Me.forschungbau.UseVisualStyleBackColor = True
        '
        'unipic
        '
        Me.unipic.Image = Global.WarLegacy.My.Resources.Resources.school
        Me.unipic.Location = New System.Drawing.Point(6, 110)
        Me.unipic.Name = "unipic"
        Me.unipic.Size = New System.Drawing.Size(96, 96)
        Me.unipic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.unipic.TabIndex = 39
        Me.unipic.TabStop = False
        '
        'unidesc
        '
        Me.unidesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.unidesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.unidesc.Location = New System.Drawing.Point(108, 110)
        Me.unidesc.Multiline = True
        Me.unidesc.Name = "unidesc"
        Me.unidesc.ReadOnly = True
        Me.unidesc.Size = New System.Drawing.Size(376, 72)
        Me.unidesc.TabIndex = 40
        '
        'unistatus
        '
        Me.unistatus.Location = New System.Drawing.Point(108, 188)
        Me.unistatus.Name = "unistatus"
        Me.unistatus.Size = New System.Drawing.Size(376, 18)
        Me.unistatus.TabIndex = 41
        '
        'unianzahl
        '
        Me.unianzahl.AutoSize = True
        Me.unianzahl.Location = New System.Drawing.Point(490, 120)
        Me.unianzahl.Name = "unianzahl"
        Me.unianzahl.Size = New System.Drawing.Size(13, 13)
        Me.unianzahl.TabIndex = 42
        Me.unianzahl.Text = "0"
        '
        'unibau
        '
        Me.unibau.Location = New System.Drawing.Point(490, 183)
        Me.unibau.Name = "unibau"
        Me.unibau.Size = New System.Drawing.Size(75, 23)
        Me.unibau.TabIndex = 43
        Me.unibau.Text = "Bauen"
        Me.unibau.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(490, 530)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Schließen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'gebäude
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(608, 612)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "gebäude"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy - Gebäude"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.wohnhauspic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mühlepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goldminepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.steinminepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.holzpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kasernepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.forschungpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unipic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents holzstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents holzbau As System.Windows.Forms.Button
    Friend WithEvents holzdesc As System.Windows.Forms.TextBox
    Friend WithEvents steinminestatus As System.Windows.Forms.ProgressBar
    Friend WithEvents steinminebau As System.Windows.Forms.Button
    Friend WithEvents steinminedesc As System.Windows.Forms.TextBox
    Friend WithEvents goldminestatus As System.Windows.Forms.ProgressBar
    Friend WithEvents goldminebau As System.Windows.Forms.Button
    Friend WithEvents goldminedesc As System.Windows.Forms.TextBox
    Friend WithEvents mühlestatus As System.Windows.Forms.ProgressBar
    Friend WithEvents mühlebau As System.Windows.Forms.Button
    Friend WithEvents mühledesc As System.Windows.Forms.TextBox
    Friend WithEvents wohnhausstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents wohnhausbau As System.Windows.Forms.Button
    Friend WithEvents wohnhausdesc As System.Windows.Forms.TextBox
    Friend WithEvents holzpic As System.Windows.Forms.PictureBox
    Friend WithEvents steinminepic As System.Windows.Forms.PictureBox
    Friend WithEvents goldminepic As System.Windows.Forms.PictureBox
    Friend WithEvents mühlepic As System.Windows.Forms.PictureBox
    Friend WithEvents wohnhauspic As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents holzanzahl As System.Windows.Forms.Label
    Friend WithEvents steinmineanzahl As System.Windows.Forms.Label
    Friend WithEvents goldmineanzahl As System.Windows.Forms.Label
    Friend WithEvents mühlenanzahl As System.Windows.Forms.Label
    Friend WithEvents wohnhausanzahl As System.Windows.Forms.Label
    Friend WithEvents gebäudeclose As System.Windows.Forms.Button
    Friend WithEvents wohnhaustimer As System.Windows.Forms.Timer
    Friend WithEvents mühletimer As System.Windows.Forms.Timer
    Friend WithEvents goldminetimer As System.Windows.Forms.Timer
    Friend WithEvents steinminetimer As System.Windows.Forms.Timer
    Friend WithEvents holztimer As System.Windows.Forms.Timer
    Friend WithEvents kaserneanzahl As System.Windows.Forms.Label
    Friend WithEvents kasernestatus As System.Windows.Forms.ProgressBar
    Friend WithEvents kasernebau As System.Windows.Forms.Button
    Friend WithEvents kasernedesc As System.Windows.Forms.TextBox
    Friend WithEvents kasernepic As System.Windows.Forms.PictureBox
    Friend WithEvents forschungstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents forschungdesc As System.Windows.Forms.TextBox
    Friend WithEvents forschungpic As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents airportdesc As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents maschinedesc As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents unidesc As System.Windows.Forms.TextBox
    Friend WithEvents unipic As System.Windows.Forms.PictureBox
    Friend WithEvents kasernetimer As System.Windows.Forms.Timer
    Friend WithEvents forschungtimer As System.Windows.Forms.Timer
    Friend WithEvents securitytimer As System.Windows.Forms.Timer
    Friend WithEvents unitimer As System.Windows.Forms.Timer
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
End Class
