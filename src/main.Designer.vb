<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.holzmenge = New System.Windows.Forms.Label()
        Me.steinmenge = New System.Windows.Forms.Label()
        Me.goldmenge = New System.Windows.Forms.Label()
        Me.nahrungmenge = New System.Windows.Forms.Label()
        Me.effektsound1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.bgmusic = New AxWMPLib.AxWindowsMediaPlayer()
        Me.unibutton = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.weibarbeitholz = New System.Windows.Forms.Label()
        Me.mannarbeitstein = New System.Windows.Forms.Label()
        Me.mannarbeitgold = New System.Windows.Forms.Label()
        Me.weibarbeitnahrung = New System.Windows.Forms.Label()
        Me.holzinterval = New System.Windows.Forms.ProgressBar()
        Me.steininterval = New System.Windows.Forms.ProgressBar()
        Me.goldinterval = New System.Windows.Forms.ProgressBar()
        Me.nahrunginterval = New System.Windows.Forms.ProgressBar()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.kasernebutton = New System.Windows.Forms.Button()
        Me.forschungbutton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.timehour = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.timeminute = New System.Windows.Forms.TextBox()
        Me.timesecond = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.logbox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.points = New System.Windows.Forms.TextBox()
        Me.energiemax = New System.Windows.Forms.TextBox()
        Me.energie = New System.Windows.Forms.TextBox()
        Me.kohle = New System.Windows.Forms.TextBox()
        Me.eisen = New System.Windows.Forms.TextBox()
        Me.maxeinwohner = New System.Windows.Forms.TextBox()
        Me.stein = New System.Windows.Forms.TextBox()
        Me.einwohner = New System.Windows.Forms.TextBox()
        Me.holz = New System.Windows.Forms.TextBox()
        Me.nahrung = New System.Windows.Forms.TextBox()
        Me.geld = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dorfforscheranzahlmain = New System.Windows.Forms.Label()
        Me.unianzahlmain = New System.Windows.Forms.Label()
        Me.unistatusmain = New System.Windows.Forms.ProgressBar()
        Me.dorfforscherstatusmain = New System.Windows.Forms.ProgressBar()
        Me.wohnhausstatusmain = New System.Windows.Forms.ProgressBar()
        Me.wohnhausanzahlmain = New System.Windows.Forms.Label()
        Me.dorfweibstatusmain = New System.Windows.Forms.ProgressBar()
        Me.dorfmannstatusmain = New System.Windows.Forms.ProgressBar()
        Me.mühlestatusmain = New System.Windows.Forms.ProgressBar()
        Me.mühlenanzahlmain = New System.Windows.Forms.Label()
        Me.goldminestatusmain = New System.Windows.Forms.ProgressBar()
        Me.dorfforscherpicmain = New System.Windows.Forms.PictureBox()
        Me.dorfmannanzahlmain = New System.Windows.Forms.Label()
        Me.steinminestatusmain = New System.Windows.Forms.ProgressBar()
        Me.dorfweibanzahlmain = New System.Windows.Forms.Label()
        Me.dorfmannpicmain = New System.Windows.Forms.PictureBox()
        Me.goldmineabzahlmain = New System.Windows.Forms.Label()
        Me.holzstatusmain = New System.Windows.Forms.ProgressBar()
        Me.holzanzahlmain = New System.Windows.Forms.Label()
        Me.forschunganzahlmain = New System.Windows.Forms.Label()
        Me.dorfweibpicmain = New System.Windows.Forms.PictureBox()
        Me.steinmineanzahlmain = New System.Windows.Forms.Label()
        Me.forschungstatusmain = New System.Windows.Forms.ProgressBar()
        Me.kasernestatusmain = New System.Windows.Forms.ProgressBar()
        Me.kaserneanzahlmain = New System.Windows.Forms.Label()
        Me.wohnhauspicmain = New System.Windows.Forms.PictureBox()
        Me.unipicmain = New System.Windows.Forms.PictureBox()
        Me.forschungpicmain = New System.Windows.Forms.PictureBox()
        Me.kasernepicmain = New System.Windows.Forms.PictureBox()
        Me.steinminepicmain = New System.Windows.Forms.PictureBox()
        Me.holzpicmain = New System.Windows.Forms.PictureBox()
        Me.goldminepicmain = New System.Windows.Forms.PictureBox()
        Me.mühlepicmain = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.einfacherfrontkämpferstatusmain = New System.Windows.Forms.ProgressBar()
        Me.einfacherfronkämpferanzahlmain = New System.Windows.Forms.Label()
        Me.einfacherfronkämpfermain = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.nahrungtimer = New System.Windows.Forms.Timer(Me.components)
        Me.refresher = New System.Windows.Forms.Timer(Me.components)
        Me.goldtimer = New System.Windows.Forms.Timer(Me.components)
        Me.holztimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.steintimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuesSpielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpielSpeichernToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpielLadenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DieWeltToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MilitärAktionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HandelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.spielzeittimer = New System.Windows.Forms.Timer(Me.components)
        Me.SpielSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpielLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Speicherblock1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Speicherblock2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Speicherblock3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.effektsound1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgmusic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dorfforscherpicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfmannpicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfweibpicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wohnhauspicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unipicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.forschungpicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kasernepicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.steinminepicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.holzpicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goldminepicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mühlepicmain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.einfacherfronkämpfermain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.GroupBox1.Controls.Add(Me.holzmenge)
        Me.GroupBox1.Controls.Add(Me.steinmenge)
        Me.GroupBox1.Controls.Add(Me.goldmenge)
        Me.GroupBox1.Controls.Add(Me.nahrungmenge)
        Me.GroupBox1.Controls.Add(Me.effektsound1)
        Me.GroupBox1.Controls.Add(Me.bgmusic)
        Me.GroupBox1.Controls.Add(Me.unibutton)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.weibarbeitholz)
        Me.GroupBox1.Controls.Add(Me.mannarbeitstein)
        Me.GroupBox1.Controls.Add(Me.mannarbeitgold)
        Me.GroupBox1.Controls.Add(Me.weibarbeitnahrung)
        Me.GroupBox1.Controls.Add(Me.holzinterval)
        Me.GroupBox1.Controls.Add(Me.steininterval)
        Me.GroupBox1.Controls.Add(Me.goldinterval)
        Me.GroupBox1.Controls.Add(Me.nahrunginterval)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.kasernebutton)
        Me.GroupBox1.Controls.Add(Me.forschungbutton)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(12, 616)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(994, 111)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Game Interface"
        '
        'holzmenge
        '
        Me.holzmenge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.holzmenge.AutoSize = True
        Me.holzmenge.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.holzmenge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.holzmenge.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.holzmenge.ForeColor = System.Drawing.Color.OrangeRed
        Me.holzmenge.Location = New System.Drawing.Point(961, 79)
        Me.holzmenge.Name = "holzmenge"
        Me.holzmenge.Size = New System.Drawing.Size(19, 13)
        Me.holzmenge.TabIndex = 63
        Me.holzmenge.Text = "25"
        Me.holzmenge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'steinmenge
        '
        Me.steinmenge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.steinmenge.AutoSize = True
        Me.steinmenge.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.steinmenge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.steinmenge.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.steinmenge.ForeColor = System.Drawing.Color.OrangeRed
        Me.steinmenge.Location = New System.Drawing.Point(905, 79)
        Me.steinmenge.Name = "steinmenge"
        Me.steinmenge.Size = New System.Drawing.Size(19, 13)
        Me.steinmenge.TabIndex = 62
        Me.steinmenge.Text = "25"
        Me.steinmenge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'goldmenge
        '
        Me.goldmenge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.goldmenge.AutoSize = True
        Me.goldmenge.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.goldmenge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.goldmenge.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.goldmenge.ForeColor = System.Drawing.Color.OrangeRed
        Me.goldmenge.Location = New System.Drawing.Point(849, 79)
        Me.goldmenge.Name = "goldmenge"
        Me.goldmenge.Size = New System.Drawing.Size(19, 13)
        Me.goldmenge.TabIndex = 61
        Me.goldmenge.Text = "25"
        Me.goldmenge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nahrungmenge
        '
        Me.nahrungmenge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nahrungmenge.AutoSize = True
        Me.nahrungmenge.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.nahrungmenge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nahrungmenge.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.nahrungmenge.ForeColor = System.Drawing.Color.OrangeRed
        Me.nahrungmenge.Location = New System.Drawing.Point(793, 79)
        Me.nahrungmenge.Name = "nahrungmenge"
        Me.nahrungmenge.Size = New System.Drawing.Size(19, 13)
        Me.nahrungmenge.TabIndex = 60
        Me.nahrungmenge.Text = "25"
        Me.nahrungmenge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'effektsound1
        '
        Me.effektsound1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.effektsound1.Enabled = True
        Me.effektsound1.Location = New System.Drawing.Point(913, 35)
        Me.effektsound1.Name = "effektsound1"
        Me.effektsound1.OcxState = CType(resources.GetObject("effektsound1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.effektsound1.Size = New System.Drawing.Size(75, 14)
        Me.effektsound1.TabIndex = 59
        Me.effektsound1.TabStop = False
        Me.effektsound1.Visible = False
        '
        'bgmusic
        '
        Me.bgmusic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bgmusic.Enabled = True
        Me.bgmusic.Location = New System.Drawing.Point(913, 15)
        Me.bgmusic.Name = "bgmusic"
        Me.bgmusic.OcxState = CType(resources.GetObject("bgmusic.OcxState"), System.Windows.Forms.AxHost.State)
        Me.bgmusic.Size = New System.Drawing.Size(75, 14)
        Me.bgmusic.TabIndex = 58
        Me.bgmusic.TabStop = False
        Me.bgmusic.Visible = False
        '
        'unibutton
        '
        Me.unibutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.unibutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.unibutton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unibutton.ForeColor = System.Drawing.Color.Crimson
        Me.unibutton.Image = My.Resources.Resources.school
        Me.unibutton.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.unibutton.Location = New System.Drawing.Point(486, 15)
        Me.unibutton.Name = "unibutton"
        Me.unibutton.Size = New System.Drawing.Size(90, 90)
        Me.unibutton.TabIndex = 51
        Me.unibutton.Text = "Universität"
        Me.unibutton.UseVisualStyleBackColor = True
        Me.unibutton.Visible = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button2.Image = My.Resources.Resources.coal_power_plant
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.Location = New System.Drawing.Point(391, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 90)
        Me.Button2.TabIndex = 50
        Me.Button2.Text = "Fabriken"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'weibarbeitholz
        '
        Me.weibarbeitholz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.weibarbeitholz.AutoSize = True
        Me.weibarbeitholz.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.weibarbeitholz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.weibarbeitholz.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.weibarbeitholz.ForeColor = System.Drawing.Color.LawnGreen
        Me.weibarbeitholz.Location = New System.Drawing.Point(942, 79)
        Me.weibarbeitholz.Name = "weibarbeitholz"
        Me.weibarbeitholz.Size = New System.Drawing.Size(13, 13)
        Me.weibarbeitholz.TabIndex = 49
        Me.weibarbeitholz.Text = "0"
        Me.weibarbeitholz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mannarbeitstein
        '
        Me.mannarbeitstein.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mannarbeitstein.AutoSize = True
        Me.mannarbeitstein.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mannarbeitstein.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mannarbeitstein.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mannarbeitstein.ForeColor = System.Drawing.Color.LawnGreen
        Me.mannarbeitstein.Location = New System.Drawing.Point(886, 79)
        Me.mannarbeitstein.Name = "mannarbeitstein"
        Me.mannarbeitstein.Size = New System.Drawing.Size(13, 13)
        Me.mannarbeitstein.TabIndex = 48
        Me.mannarbeitstein.Text = "0"
        Me.mannarbeitstein.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mannarbeitgold
        '
        Me.mannarbeitgold.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mannarbeitgold.AutoSize = True
        Me.mannarbeitgold.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mannarbeitgold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mannarbeitgold.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mannarbeitgold.ForeColor = System.Drawing.Color.LawnGreen
        Me.mannarbeitgold.Location = New System.Drawing.Point(830, 79)
        Me.mannarbeitgold.Name = "mannarbeitgold"
        Me.mannarbeitgold.Size = New System.Drawing.Size(13, 13)
        Me.mannarbeitgold.TabIndex = 47
        Me.mannarbeitgold.Text = "0"
        Me.mannarbeitgold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'weibarbeitnahrung
        '
        Me.weibarbeitnahrung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.weibarbeitnahrung.AutoSize = True
        Me.weibarbeitnahrung.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.weibarbeitnahrung.Cursor = System.Windows.Forms.Cursors.Hand
        Me.weibarbeitnahrung.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.weibarbeitnahrung.ForeColor = System.Drawing.Color.LawnGreen
        Me.weibarbeitnahrung.Location = New System.Drawing.Point(774, 79)
        Me.weibarbeitnahrung.Name = "weibarbeitnahrung"
        Me.weibarbeitnahrung.Size = New System.Drawing.Size(13, 13)
        Me.weibarbeitnahrung.TabIndex = 46
        Me.weibarbeitnahrung.Text = "0"
        Me.weibarbeitnahrung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'holzinterval
        '
        Me.holzinterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.holzinterval.Location = New System.Drawing.Point(936, 95)
        Me.holzinterval.Maximum = 10
        Me.holzinterval.Name = "holzinterval"
        Me.holzinterval.Size = New System.Drawing.Size(50, 10)
        Me.holzinterval.TabIndex = 7
        '
        'steininterval
        '
        Me.steininterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.steininterval.Location = New System.Drawing.Point(880, 95)
        Me.steininterval.Maximum = 10
        Me.steininterval.Name = "steininterval"
        Me.steininterval.Size = New System.Drawing.Size(50, 10)
        Me.steininterval.TabIndex = 6
        '
        'goldinterval
        '
        Me.goldinterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.goldinterval.Location = New System.Drawing.Point(824, 95)
        Me.goldinterval.Maximum = 10
        Me.goldinterval.Name = "goldinterval"
        Me.goldinterval.Size = New System.Drawing.Size(50, 10)
        Me.goldinterval.TabIndex = 5
        '
        'nahrunginterval
        '
        Me.nahrunginterval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nahrunginterval.Location = New System.Drawing.Point(768, 95)
        Me.nahrunginterval.Maximum = 10
        Me.nahrunginterval.Name = "nahrunginterval"
        Me.nahrunginterval.Size = New System.Drawing.Size(50, 10)
        Me.nahrunginterval.Step = 1
        Me.nahrunginterval.TabIndex = 3
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button4.Image = My.Resources.Resources._200px_Barracks_3_icon
        Me.Button4.Location = New System.Drawing.Point(295, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 90)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Maschinerie"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'kasernebutton
        '
        Me.kasernebutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kasernebutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kasernebutton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kasernebutton.ForeColor = System.Drawing.Color.Lime
        Me.kasernebutton.Image = My.Resources.Resources.Barracks_icon
        Me.kasernebutton.Location = New System.Drawing.Point(103, 15)
        Me.kasernebutton.Name = "kasernebutton"
        Me.kasernebutton.Size = New System.Drawing.Size(90, 90)
        Me.kasernebutton.TabIndex = 3
        Me.kasernebutton.Text = "Kaserne"
        Me.kasernebutton.UseVisualStyleBackColor = True
        Me.kasernebutton.Visible = False
        '
        'forschungbutton
        '
        Me.forschungbutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.forschungbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.forschungbutton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.forschungbutton.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.forschungbutton.Image = My.Resources.Resources.Bldg_Blds_AirforceResearch_01_SW_icon
        Me.forschungbutton.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.forschungbutton.Location = New System.Drawing.Point(199, 15)
        Me.forschungbutton.Name = "forschungbutton"
        Me.forschungbutton.Size = New System.Drawing.Size(90, 90)
        Me.forschungbutton.TabIndex = 2
        Me.forschungbutton.Text = "Forschung"
        Me.forschungbutton.UseVisualStyleBackColor = True
        Me.forschungbutton.Visible = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Image = My.Resources.Resources.home
        Me.Button1.Location = New System.Drawing.Point(7, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 90)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Gebäude"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.timehour)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.PictureBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.timeminute)
        Me.GroupBox2.Controls.Add(Me.timesecond)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.logbox)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.points)
        Me.GroupBox2.Controls.Add(Me.energiemax)
        Me.GroupBox2.Controls.Add(Me.energie)
        Me.GroupBox2.Controls.Add(Me.kohle)
        Me.GroupBox2.Controls.Add(Me.eisen)
        Me.GroupBox2.Controls.Add(Me.maxeinwohner)
        Me.GroupBox2.Controls.Add(Me.stein)
        Me.GroupBox2.Controls.Add(Me.einwohner)
        Me.GroupBox2.Controls.Add(Me.holz)
        Me.GroupBox2.Controls.Add(Me.nahrung)
        Me.GroupBox2.Controls.Add(Me.geld)
        Me.GroupBox2.Controls.Add(Me.TabControl1)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox2.Location = New System.Drawing.Point(12, 75)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(994, 535)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Übersicht"
        '
        'timehour
        '
        Me.timehour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timehour.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.timehour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.timehour.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timehour.Location = New System.Drawing.Point(865, 51)
        Me.timehour.Name = "timehour"
        Me.timehour.ReadOnly = True
        Me.timehour.Size = New System.Drawing.Size(32, 26)
        Me.timehour.TabIndex = 64
        Me.timehour.Text = "0"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Image = My.Resources.Resources.population
        Me.PictureBox8.Location = New System.Drawing.Point(370, 51)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 76
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Image = My.Resources.Resources.energy1
        Me.PictureBox7.Location = New System.Drawing.Point(370, 19)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 75
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resources.coal
        Me.PictureBox6.Location = New System.Drawing.Point(249, 51)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 74
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = My.Resources.Resources.iron
        Me.PictureBox5.Location = New System.Drawing.Point(249, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 73
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = My.Resources.Resources.stone
        Me.PictureBox4.Location = New System.Drawing.Point(128, 51)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 72
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = My.Resources.Resources.food
        Me.PictureBox3.Location = New System.Drawing.Point(7, 51)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 71
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.wood
        Me.PictureBox2.Location = New System.Drawing.Point(128, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 70
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.gold
        Me.PictureBox1.Location = New System.Drawing.Point(7, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'timeminute
        '
        Me.timeminute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timeminute.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.timeminute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.timeminute.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeminute.Location = New System.Drawing.Point(909, 51)
        Me.timeminute.Name = "timeminute"
        Me.timeminute.ReadOnly = True
        Me.timeminute.Size = New System.Drawing.Size(32, 26)
        Me.timeminute.TabIndex = 65
        Me.timeminute.Text = "0"
        '
        'timesecond
        '
        Me.timesecond.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timesecond.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.timesecond.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.timesecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timesecond.Location = New System.Drawing.Point(954, 51)
        Me.timesecond.Name = "timesecond"
        Me.timesecond.ReadOnly = True
        Me.timesecond.Size = New System.Drawing.Size(32, 26)
        Me.timesecond.TabIndex = 68
        Me.timesecond.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(946, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 20)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = ":"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(902, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 20)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = ":"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.ForeColor = System.Drawing.Color.DarkRed
        Me.Label10.Location = New System.Drawing.Point(803, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "Spielzeit:"
        '
        'logbox
        '
        Me.logbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.logbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.logbox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logbox.ForeColor = System.Drawing.Color.Maroon
        Me.logbox.Location = New System.Drawing.Point(7, 83)
        Me.logbox.Multiline = True
        Me.logbox.Name = "logbox"
        Me.logbox.ReadOnly = True
        Me.logbox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.logbox.Size = New System.Drawing.Size(280, 446)
        Me.logbox.TabIndex = 29
        Me.logbox.Text = "Das ist die Logbox, hier wirst du über sämtliche Aktivitäten Informiert."
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(808, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Punkte:"
        '
        'points
        '
        Me.points.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.points.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.points.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.points.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.points.Location = New System.Drawing.Point(865, 19)
        Me.points.Name = "points"
        Me.points.ReadOnly = True
        Me.points.Size = New System.Drawing.Size(121, 26)
        Me.points.TabIndex = 27
        Me.points.Text = "0"
        Me.points.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'energiemax
        '
        Me.energiemax.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.energiemax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.energiemax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.energiemax.Location = New System.Drawing.Point(465, 19)
        Me.energiemax.Name = "energiemax"
        Me.energiemax.ReadOnly = True
        Me.energiemax.Size = New System.Drawing.Size(70, 26)
        Me.energiemax.TabIndex = 26
        Me.energiemax.Text = "0"
        Me.energiemax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'energie
        '
        Me.energie.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.energie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.energie.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.energie.Location = New System.Drawing.Point(395, 19)
        Me.energie.Name = "energie"
        Me.energie.ReadOnly = True
        Me.energie.Size = New System.Drawing.Size(70, 26)
        Me.energie.TabIndex = 24
        Me.energie.Text = "0"
        Me.energie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kohle
        '
        Me.kohle.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.kohle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kohle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kohle.Location = New System.Drawing.Point(274, 51)
        Me.kohle.Name = "kohle"
        Me.kohle.ReadOnly = True
        Me.kohle.Size = New System.Drawing.Size(90, 26)
        Me.kohle.TabIndex = 22
        Me.kohle.Text = "0"
        Me.kohle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eisen
        '
        Me.eisen.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.eisen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eisen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eisen.Location = New System.Drawing.Point(274, 19)
        Me.eisen.Name = "eisen"
        Me.eisen.ReadOnly = True
        Me.eisen.Size = New System.Drawing.Size(90, 26)
        Me.eisen.TabIndex = 20
        Me.eisen.Text = "0"
        Me.eisen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'maxeinwohner
        '
        Me.maxeinwohner.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.maxeinwohner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.maxeinwohner.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxeinwohner.Location = New System.Drawing.Point(465, 51)
        Me.maxeinwohner.Name = "maxeinwohner"
        Me.maxeinwohner.ReadOnly = True
        Me.maxeinwohner.Size = New System.Drawing.Size(70, 26)
        Me.maxeinwohner.TabIndex = 18
        Me.maxeinwohner.Text = "25"
        Me.maxeinwohner.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'stein
        '
        Me.stein.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.stein.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stein.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stein.Location = New System.Drawing.Point(153, 51)
        Me.stein.Name = "stein"
        Me.stein.ReadOnly = True
        Me.stein.Size = New System.Drawing.Size(90, 26)
        Me.stein.TabIndex = 15
        Me.stein.Text = "500"
        Me.stein.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'einwohner
        '
        Me.einwohner.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.einwohner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.einwohner.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.einwohner.Location = New System.Drawing.Point(395, 51)
        Me.einwohner.Name = "einwohner"
        Me.einwohner.ReadOnly = True
        Me.einwohner.Size = New System.Drawing.Size(70, 26)
        Me.einwohner.TabIndex = 11
        Me.einwohner.Text = "3"
        Me.einwohner.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'holz
        '
        Me.holz.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.holz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.holz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.holz.Location = New System.Drawing.Point(153, 19)
        Me.holz.Name = "holz"
        Me.holz.ReadOnly = True
        Me.holz.Size = New System.Drawing.Size(90, 26)
        Me.holz.TabIndex = 10
        Me.holz.Text = "500"
        Me.holz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nahrung
        '
        Me.nahrung.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nahrung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nahrung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nahrung.Location = New System.Drawing.Point(32, 51)
        Me.nahrung.Name = "nahrung"
        Me.nahrung.ReadOnly = True
        Me.nahrung.Size = New System.Drawing.Size(90, 26)
        Me.nahrung.TabIndex = 9
        Me.nahrung.Text = "500"
        Me.nahrung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'geld
        '
        Me.geld.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.geld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.geld.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.geld.Location = New System.Drawing.Point(32, 19)
        Me.geld.Name = "geld"
        Me.geld.ReadOnly = True
        Me.geld.Size = New System.Drawing.Size(90, 26)
        Me.geld.TabIndex = 8
        Me.geld.Text = "300"
        Me.geld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(291, 83)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(697, 446)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 61
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dorfforscheranzahlmain)
        Me.TabPage1.Controls.Add(Me.unianzahlmain)
        Me.TabPage1.Controls.Add(Me.unistatusmain)
        Me.TabPage1.Controls.Add(Me.dorfforscherstatusmain)
        Me.TabPage1.Controls.Add(Me.wohnhausstatusmain)
        Me.TabPage1.Controls.Add(Me.wohnhausanzahlmain)
        Me.TabPage1.Controls.Add(Me.dorfweibstatusmain)
        Me.TabPage1.Controls.Add(Me.dorfmannstatusmain)
        Me.TabPage1.Controls.Add(Me.mühlestatusmain)
        Me.TabPage1.Controls.Add(Me.mühlenanzahlmain)
        Me.TabPage1.Controls.Add(Me.goldminestatusmain)
        Me.TabPage1.Controls.Add(Me.dorfforscherpicmain)
        Me.TabPage1.Controls.Add(Me.dorfmannanzahlmain)
        Me.TabPage1.Controls.Add(Me.steinminestatusmain)
        Me.TabPage1.Controls.Add(Me.dorfweibanzahlmain)
        Me.TabPage1.Controls.Add(Me.dorfmannpicmain)
        Me.TabPage1.Controls.Add(Me.goldmineabzahlmain)
        Me.TabPage1.Controls.Add(Me.holzstatusmain)
        Me.TabPage1.Controls.Add(Me.holzanzahlmain)
        Me.TabPage1.Controls.Add(Me.forschunganzahlmain)
        Me.TabPage1.Controls.Add(Me.dorfweibpicmain)
        Me.TabPage1.Controls.Add(Me.steinmineanzahlmain)
        Me.TabPage1.Controls.Add(Me.forschungstatusmain)
        Me.TabPage1.Controls.Add(Me.kasernestatusmain)
        Me.TabPage1.Controls.Add(Me.kaserneanzahlmain)
        Me.TabPage1.Controls.Add(Me.wohnhauspicmain)
        Me.TabPage1.Controls.Add(Me.unipicmain)
        Me.TabPage1.Controls.Add(Me.forschungpicmain)
        Me.TabPage1.Controls.Add(Me.kasernepicmain)
        Me.TabPage1.Controls.Add(Me.steinminepicmain)
        Me.TabPage1.Controls.Add(Me.holzpicmain)
        Me.TabPage1.Controls.Add(Me.goldminepicmain)
        Me.TabPage1.Controls.Add(Me.mühlepicmain)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(689, 420)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Übersicht"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dorfforscheranzahlmain
        '
        Me.dorfforscheranzahlmain.AutoSize = True
        Me.dorfforscheranzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dorfforscheranzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfforscheranzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.dorfforscheranzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.dorfforscheranzahlmain.Location = New System.Drawing.Point(670, 118)
        Me.dorfforscheranzahlmain.Name = "dorfforscheranzahlmain"
        Me.dorfforscheranzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.dorfforscheranzahlmain.TabIndex = 60
        Me.dorfforscheranzahlmain.Text = "0"
        Me.dorfforscheranzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dorfforscheranzahlmain.Visible = False
        '
        'unianzahlmain
        '
        Me.unianzahlmain.AutoSize = True
        Me.unianzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.unianzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.unianzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.unianzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.unianzahlmain.Location = New System.Drawing.Point(99, 190)
        Me.unianzahlmain.Name = "unianzahlmain"
        Me.unianzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.unianzahlmain.TabIndex = 56
        Me.unianzahlmain.Text = "0"
        Me.unianzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.unianzahlmain.Visible = False
        '
        'unistatusmain
        '
        Me.unistatusmain.Location = New System.Drawing.Point(62, 206)
        Me.unistatusmain.Name = "unistatusmain"
        Me.unistatusmain.Size = New System.Drawing.Size(50, 10)
        Me.unistatusmain.TabIndex = 55
        Me.unistatusmain.Visible = False
        '
        'dorfforscherstatusmain
        '
        Me.dorfforscherstatusmain.Location = New System.Drawing.Point(633, 158)
        Me.dorfforscherstatusmain.Name = "dorfforscherstatusmain"
        Me.dorfforscherstatusmain.Size = New System.Drawing.Size(50, 10)
        Me.dorfforscherstatusmain.TabIndex = 59
        Me.dorfforscherstatusmain.Visible = False
        '
        'wohnhausstatusmain
        '
        Me.wohnhausstatusmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.wohnhausstatusmain.Location = New System.Drawing.Point(6, 62)
        Me.wohnhausstatusmain.Name = "wohnhausstatusmain"
        Me.wohnhausstatusmain.Size = New System.Drawing.Size(50, 10)
        Me.wohnhausstatusmain.TabIndex = 11
        Me.wohnhausstatusmain.Visible = False
        '
        'wohnhausanzahlmain
        '
        Me.wohnhausanzahlmain.AutoSize = True
        Me.wohnhausanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.wohnhausanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.wohnhausanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.wohnhausanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.wohnhausanzahlmain.Location = New System.Drawing.Point(43, 46)
        Me.wohnhausanzahlmain.Name = "wohnhausanzahlmain"
        Me.wohnhausanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.wohnhausanzahlmain.TabIndex = 25
        Me.wohnhausanzahlmain.Text = "1"
        Me.wohnhausanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dorfweibstatusmain
        '
        Me.dorfweibstatusmain.Location = New System.Drawing.Point(633, 46)
        Me.dorfweibstatusmain.Name = "dorfweibstatusmain"
        Me.dorfweibstatusmain.Size = New System.Drawing.Size(50, 10)
        Me.dorfweibstatusmain.TabIndex = 43
        '
        'dorfmannstatusmain
        '
        Me.dorfmannstatusmain.Location = New System.Drawing.Point(633, 102)
        Me.dorfmannstatusmain.Name = "dorfmannstatusmain"
        Me.dorfmannstatusmain.Size = New System.Drawing.Size(50, 10)
        Me.dorfmannstatusmain.TabIndex = 44
        '
        'mühlestatusmain
        '
        Me.mühlestatusmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mühlestatusmain.Location = New System.Drawing.Point(62, 62)
        Me.mühlestatusmain.Name = "mühlestatusmain"
        Me.mühlestatusmain.Size = New System.Drawing.Size(50, 10)
        Me.mühlestatusmain.TabIndex = 27
        Me.mühlestatusmain.Visible = False
        '
        'mühlenanzahlmain
        '
        Me.mühlenanzahlmain.AutoSize = True
        Me.mühlenanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mühlenanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mühlenanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mühlenanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.mühlenanzahlmain.Location = New System.Drawing.Point(99, 46)
        Me.mühlenanzahlmain.Name = "mühlenanzahlmain"
        Me.mühlenanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.mühlenanzahlmain.TabIndex = 28
        Me.mühlenanzahlmain.Text = "0"
        Me.mühlenanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mühlenanzahlmain.Visible = False
        '
        'goldminestatusmain
        '
        Me.goldminestatusmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.goldminestatusmain.Location = New System.Drawing.Point(118, 62)
        Me.goldminestatusmain.Name = "goldminestatusmain"
        Me.goldminestatusmain.Size = New System.Drawing.Size(50, 10)
        Me.goldminestatusmain.TabIndex = 30
        Me.goldminestatusmain.Visible = False
        '
        'dorfforscherpicmain
        '
        Me.dorfforscherpicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfforscherpicmain.Cursor = System.Windows.Forms.Cursors.Default
        Me.dorfforscherpicmain.Enabled = False
        Me.dorfforscherpicmain.Location = New System.Drawing.Point(633, 118)
        Me.dorfforscherpicmain.Name = "dorfforscherpicmain"
        Me.dorfforscherpicmain.Size = New System.Drawing.Size(50, 50)
        Me.dorfforscherpicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfforscherpicmain.TabIndex = 58
        Me.dorfforscherpicmain.TabStop = False
        Me.dorfforscherpicmain.Visible = False
        '
        'dorfmannanzahlmain
        '
        Me.dorfmannanzahlmain.AutoSize = True
        Me.dorfmannanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dorfmannanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfmannanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.dorfmannanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.dorfmannanzahlmain.Location = New System.Drawing.Point(670, 62)
        Me.dorfmannanzahlmain.Name = "dorfmannanzahlmain"
        Me.dorfmannanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.dorfmannanzahlmain.TabIndex = 46
        Me.dorfmannanzahlmain.Text = "1"
        Me.dorfmannanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'steinminestatusmain
        '
        Me.steinminestatusmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.steinminestatusmain.Location = New System.Drawing.Point(174, 62)
        Me.steinminestatusmain.Name = "steinminestatusmain"
        Me.steinminestatusmain.Size = New System.Drawing.Size(50, 10)
        Me.steinminestatusmain.TabIndex = 25
        Me.steinminestatusmain.Visible = False
        '
        'dorfweibanzahlmain
        '
        Me.dorfweibanzahlmain.AutoSize = True
        Me.dorfweibanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dorfweibanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfweibanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.dorfweibanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.dorfweibanzahlmain.Location = New System.Drawing.Point(670, 6)
        Me.dorfweibanzahlmain.Name = "dorfweibanzahlmain"
        Me.dorfweibanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.dorfweibanzahlmain.TabIndex = 45
        Me.dorfweibanzahlmain.Text = "2"
        Me.dorfweibanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dorfmannpicmain
        '
        Me.dorfmannpicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfmannpicmain.Cursor = System.Windows.Forms.Cursors.Default
        Me.dorfmannpicmain.Enabled = False
        Me.dorfmannpicmain.Image = My.Resources.Resources.Male_User_256x256
        Me.dorfmannpicmain.Location = New System.Drawing.Point(633, 62)
        Me.dorfmannpicmain.Name = "dorfmannpicmain"
        Me.dorfmannpicmain.Size = New System.Drawing.Size(50, 50)
        Me.dorfmannpicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfmannpicmain.TabIndex = 42
        Me.dorfmannpicmain.TabStop = False
        '
        'goldmineabzahlmain
        '
        Me.goldmineabzahlmain.AutoSize = True
        Me.goldmineabzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.goldmineabzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.goldmineabzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.goldmineabzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.goldmineabzahlmain.Location = New System.Drawing.Point(155, 46)
        Me.goldmineabzahlmain.Name = "goldmineabzahlmain"
        Me.goldmineabzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.goldmineabzahlmain.TabIndex = 31
        Me.goldmineabzahlmain.Text = "0"
        Me.goldmineabzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.goldmineabzahlmain.Visible = False
        '
        'holzstatusmain
        '
        Me.holzstatusmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.holzstatusmain.Location = New System.Drawing.Point(230, 62)
        Me.holzstatusmain.Name = "holzstatusmain"
        Me.holzstatusmain.Size = New System.Drawing.Size(50, 10)
        Me.holzstatusmain.TabIndex = 26
        Me.holzstatusmain.Visible = False
        '
        'holzanzahlmain
        '
        Me.holzanzahlmain.AutoSize = True
        Me.holzanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.holzanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.holzanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.holzanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.holzanzahlmain.Location = New System.Drawing.Point(267, 46)
        Me.holzanzahlmain.Name = "holzanzahlmain"
        Me.holzanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.holzanzahlmain.TabIndex = 33
        Me.holzanzahlmain.Text = "0"
        Me.holzanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.holzanzahlmain.Visible = False
        '
        'forschunganzahlmain
        '
        Me.forschunganzahlmain.AutoSize = True
        Me.forschunganzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.forschunganzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.forschunganzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.forschunganzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.forschunganzahlmain.Location = New System.Drawing.Point(43, 190)
        Me.forschunganzahlmain.Name = "forschunganzahlmain"
        Me.forschunganzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.forschunganzahlmain.TabIndex = 39
        Me.forschunganzahlmain.Text = "0"
        Me.forschunganzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.forschunganzahlmain.Visible = False
        '
        'dorfweibpicmain
        '
        Me.dorfweibpicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfweibpicmain.Cursor = System.Windows.Forms.Cursors.Default
        Me.dorfweibpicmain.Enabled = False
        Me.dorfweibpicmain.Image = My.Resources.Resources.Female_User_256x256
        Me.dorfweibpicmain.Location = New System.Drawing.Point(633, 6)
        Me.dorfweibpicmain.Name = "dorfweibpicmain"
        Me.dorfweibpicmain.Size = New System.Drawing.Size(50, 50)
        Me.dorfweibpicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfweibpicmain.TabIndex = 41
        Me.dorfweibpicmain.TabStop = False
        '
        'steinmineanzahlmain
        '
        Me.steinmineanzahlmain.AutoSize = True
        Me.steinmineanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.steinmineanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.steinmineanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.steinmineanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.steinmineanzahlmain.Location = New System.Drawing.Point(211, 46)
        Me.steinmineanzahlmain.Name = "steinmineanzahlmain"
        Me.steinmineanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.steinmineanzahlmain.TabIndex = 32
        Me.steinmineanzahlmain.Text = "0"
        Me.steinmineanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.steinmineanzahlmain.Visible = False
        '
        'forschungstatusmain
        '
        Me.forschungstatusmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.forschungstatusmain.Location = New System.Drawing.Point(6, 206)
        Me.forschungstatusmain.Name = "forschungstatusmain"
        Me.forschungstatusmain.Size = New System.Drawing.Size(50, 10)
        Me.forschungstatusmain.TabIndex = 38
        Me.forschungstatusmain.Visible = False
        '
        'kasernestatusmain
        '
        Me.kasernestatusmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kasernestatusmain.Location = New System.Drawing.Point(6, 134)
        Me.kasernestatusmain.Name = "kasernestatusmain"
        Me.kasernestatusmain.Size = New System.Drawing.Size(50, 10)
        Me.kasernestatusmain.TabIndex = 35
        Me.kasernestatusmain.Visible = False
        '
        'kaserneanzahlmain
        '
        Me.kaserneanzahlmain.AutoSize = True
        Me.kaserneanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.kaserneanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kaserneanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.kaserneanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.kaserneanzahlmain.Location = New System.Drawing.Point(43, 118)
        Me.kaserneanzahlmain.Name = "kaserneanzahlmain"
        Me.kaserneanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.kaserneanzahlmain.TabIndex = 36
        Me.kaserneanzahlmain.Text = "0"
        Me.kaserneanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.kaserneanzahlmain.Visible = False
        '
        'wohnhauspicmain
        '
        Me.wohnhauspicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wohnhauspicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.wohnhauspicmain.Image = My.Resources.Resources.Village_256x256
        Me.wohnhauspicmain.Location = New System.Drawing.Point(6, 6)
        Me.wohnhauspicmain.Name = "wohnhauspicmain"
        Me.wohnhauspicmain.Size = New System.Drawing.Size(50, 50)
        Me.wohnhauspicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.wohnhauspicmain.TabIndex = 4
        Me.wohnhauspicmain.TabStop = False
        '
        'unipicmain
        '
        Me.unipicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.unipicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.unipicmain.Image = My.Resources.Resources.school
        Me.unipicmain.Location = New System.Drawing.Point(62, 150)
        Me.unipicmain.Name = "unipicmain"
        Me.unipicmain.Size = New System.Drawing.Size(50, 50)
        Me.unipicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.unipicmain.TabIndex = 54
        Me.unipicmain.TabStop = False
        Me.unipicmain.Visible = False
        '
        'forschungpicmain
        '
        Me.forschungpicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.forschungpicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.forschungpicmain.Image = My.Resources.Resources.Bldg_Blds_AirforceResearch_01_SW_icon
        Me.forschungpicmain.Location = New System.Drawing.Point(6, 150)
        Me.forschungpicmain.Name = "forschungpicmain"
        Me.forschungpicmain.Size = New System.Drawing.Size(50, 50)
        Me.forschungpicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.forschungpicmain.TabIndex = 37
        Me.forschungpicmain.TabStop = False
        Me.forschungpicmain.Visible = False
        '
        'kasernepicmain
        '
        Me.kasernepicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasernepicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kasernepicmain.Image = My.Resources.Resources.Barracks_icon
        Me.kasernepicmain.Location = New System.Drawing.Point(6, 78)
        Me.kasernepicmain.Name = "kasernepicmain"
        Me.kasernepicmain.Size = New System.Drawing.Size(50, 50)
        Me.kasernepicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.kasernepicmain.TabIndex = 34
        Me.kasernepicmain.TabStop = False
        Me.kasernepicmain.Visible = False
        '
        'steinminepicmain
        '
        Me.steinminepicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.steinminepicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.steinminepicmain.Image = My.Resources.Resources.Steinmine
        Me.steinminepicmain.Location = New System.Drawing.Point(174, 6)
        Me.steinminepicmain.Name = "steinminepicmain"
        Me.steinminepicmain.Size = New System.Drawing.Size(50, 50)
        Me.steinminepicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.steinminepicmain.TabIndex = 23
        Me.steinminepicmain.TabStop = False
        Me.steinminepicmain.Visible = False
        '
        'holzpicmain
        '
        Me.holzpicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.holzpicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.holzpicmain.Image = My.Resources.Resources.Axe_icon
        Me.holzpicmain.Location = New System.Drawing.Point(230, 6)
        Me.holzpicmain.Name = "holzpicmain"
        Me.holzpicmain.Size = New System.Drawing.Size(50, 50)
        Me.holzpicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.holzpicmain.TabIndex = 24
        Me.holzpicmain.TabStop = False
        Me.holzpicmain.Visible = False
        '
        'goldminepicmain
        '
        Me.goldminepicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.goldminepicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.goldminepicmain.Image = My.Resources.Resources.Gold_mine
        Me.goldminepicmain.Location = New System.Drawing.Point(118, 6)
        Me.goldminepicmain.Name = "goldminepicmain"
        Me.goldminepicmain.Size = New System.Drawing.Size(50, 50)
        Me.goldminepicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.goldminepicmain.TabIndex = 29
        Me.goldminepicmain.TabStop = False
        Me.goldminepicmain.Visible = False
        '
        'mühlepicmain
        '
        Me.mühlepicmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mühlepicmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mühlepicmain.Image = My.Resources.Resources.Windmill_256x256
        Me.mühlepicmain.Location = New System.Drawing.Point(62, 6)
        Me.mühlepicmain.Name = "mühlepicmain"
        Me.mühlepicmain.Size = New System.Drawing.Size(50, 50)
        Me.mühlepicmain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.mühlepicmain.TabIndex = 26
        Me.mühlepicmain.TabStop = False
        Me.mühlepicmain.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.einfacherfrontkämpferstatusmain)
        Me.TabPage3.Controls.Add(Me.einfacherfronkämpferanzahlmain)
        Me.TabPage3.Controls.Add(Me.einfacherfronkämpfermain)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(689, 420)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Dein Militär"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'einfacherfrontkämpferstatusmain
        '
        Me.einfacherfrontkämpferstatusmain.Location = New System.Drawing.Point(8, 48)
        Me.einfacherfrontkämpferstatusmain.Name = "einfacherfrontkämpferstatusmain"
        Me.einfacherfrontkämpferstatusmain.Size = New System.Drawing.Size(50, 10)
        Me.einfacherfrontkämpferstatusmain.TabIndex = 60
        Me.einfacherfrontkämpferstatusmain.Visible = False
        '
        'einfacherfronkämpferanzahlmain
        '
        Me.einfacherfronkämpferanzahlmain.AutoSize = True
        Me.einfacherfronkämpferanzahlmain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.einfacherfronkämpferanzahlmain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.einfacherfronkämpferanzahlmain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.einfacherfronkämpferanzahlmain.ForeColor = System.Drawing.Color.LawnGreen
        Me.einfacherfronkämpferanzahlmain.Location = New System.Drawing.Point(45, 8)
        Me.einfacherfronkämpferanzahlmain.Name = "einfacherfronkämpferanzahlmain"
        Me.einfacherfronkämpferanzahlmain.Size = New System.Drawing.Size(13, 13)
        Me.einfacherfronkämpferanzahlmain.TabIndex = 59
        Me.einfacherfronkämpferanzahlmain.Text = "0"
        Me.einfacherfronkämpferanzahlmain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.einfacherfronkämpferanzahlmain.Visible = False
        '
        'einfacherfronkämpfermain
        '
        Me.einfacherfronkämpfermain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.einfacherfronkämpfermain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.einfacherfronkämpfermain.Image = My.Resources.Resources.Soldier
        Me.einfacherfronkämpfermain.Location = New System.Drawing.Point(8, 8)
        Me.einfacherfronkämpfermain.Name = "einfacherfronkämpfermain"
        Me.einfacherfronkämpfermain.Size = New System.Drawing.Size(50, 50)
        Me.einfacherfronkämpfermain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.einfacherfronkämpfermain.TabIndex = 58
        Me.einfacherfronkämpfermain.TabStop = False
        Me.einfacherfronkämpfermain.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(689, 420)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Deine Forschung"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameToolStripMenuItem, Me.DieWeltToolStripMenuItem, Me.MilitärAktionToolStripMenuItem, Me.HandelToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 72)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GameToolStripMenuItem
        '
        Me.GameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuesSpielToolStripMenuItem, Me.SpielSpeichernToolStripMenuItem1, Me.SpielLadenToolStripMenuItem1, Me.EinstellungenToolStripMenuItem1, Me.HilfeToolStripMenuItem, Me.ConsoleToolStripMenuItem, Me.AboutToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.GameToolStripMenuItem.Image = My.Resources.Resources.setting
        Me.GameToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GameToolStripMenuItem.Name = "GameToolStripMenuItem"
        Me.GameToolStripMenuItem.Size = New System.Drawing.Size(76, 68)
        '
        'NeuesSpielToolStripMenuItem
        '
        Me.NeuesSpielToolStripMenuItem.Image = My.Resources.Resources.add
        Me.NeuesSpielToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NeuesSpielToolStripMenuItem.Name = "NeuesSpielToolStripMenuItem"
        Me.NeuesSpielToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.NeuesSpielToolStripMenuItem.Text = "Neues Spiel"
        '
        'SpielSpeichernToolStripMenuItem1
        '
        Me.SpielSpeichernToolStripMenuItem1.Image = My.Resources.Resources.back
        Me.SpielSpeichernToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SpielSpeichernToolStripMenuItem1.Name = "SpielSpeichernToolStripMenuItem1"
        Me.SpielSpeichernToolStripMenuItem1.Size = New System.Drawing.Size(170, 38)
        Me.SpielSpeichernToolStripMenuItem1.Text = "Spiel Speichern"
        '
        'SpielLadenToolStripMenuItem1
        '
        Me.SpielLadenToolStripMenuItem1.Image = My.Resources.Resources.fordward
        Me.SpielLadenToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SpielLadenToolStripMenuItem1.Name = "SpielLadenToolStripMenuItem1"
        Me.SpielLadenToolStripMenuItem1.Size = New System.Drawing.Size(170, 38)
        Me.SpielLadenToolStripMenuItem1.Text = "Spiel Laden"
        '
        'EinstellungenToolStripMenuItem1
        '
        Me.EinstellungenToolStripMenuItem1.Image = My.Resources.Resources.config
        Me.EinstellungenToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EinstellungenToolStripMenuItem1.Name = "EinstellungenToolStripMenuItem1"
        Me.EinstellungenToolStripMenuItem1.Size = New System.Drawing.Size(170, 38)
        Me.EinstellungenToolStripMenuItem1.Text = "Einstellungen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Image = My.Resources.Resources.help
        Me.HilfeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'ConsoleToolStripMenuItem
        '
        Me.ConsoleToolStripMenuItem.Image = My.Resources.Resources.consolimg1
        Me.ConsoleToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ConsoleToolStripMenuItem.Name = "ConsoleToolStripMenuItem"
        Me.ConsoleToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.ConsoleToolStripMenuItem.Text = "Console"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.info
        Me.AboutToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = My.Resources.Resources.cancel
        Me.BeendenToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'DieWeltToolStripMenuItem
        '
        Me.DieWeltToolStripMenuItem.Image = My.Resources.Resources.map1
        Me.DieWeltToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DieWeltToolStripMenuItem.Name = "DieWeltToolStripMenuItem"
        Me.DieWeltToolStripMenuItem.Size = New System.Drawing.Size(76, 68)
        Me.DieWeltToolStripMenuItem.Visible = False
        '
        'MilitärAktionToolStripMenuItem
        '
        Me.MilitärAktionToolStripMenuItem.Image = My.Resources.Resources.MAPS
        Me.MilitärAktionToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MilitärAktionToolStripMenuItem.Name = "MilitärAktionToolStripMenuItem"
        Me.MilitärAktionToolStripMenuItem.Size = New System.Drawing.Size(76, 68)
        Me.MilitärAktionToolStripMenuItem.Visible = False
        '
        'HandelToolStripMenuItem
        '
        Me.HandelToolStripMenuItem.Image = My.Resources.Resources.Icon_Handel
        Me.HandelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HandelToolStripMenuItem.Name = "HandelToolStripMenuItem"
        Me.HandelToolStripMenuItem.Size = New System.Drawing.Size(76, 68)
        '
        'SpielSpeichernToolStripMenuItem
        '
        Me.SpielSpeichernToolStripMenuItem.Image = My.Resources.Resources.fordward
        Me.SpielSpeichernToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SpielSpeichernToolStripMenuItem.Name = "SpielSpeichernToolStripMenuItem"
        Me.SpielSpeichernToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.SpielSpeichernToolStripMenuItem.Text = "Spiel Speichern"
        '
        'SpielLadenToolStripMenuItem
        '
        Me.SpielLadenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Speicherblock1ToolStripMenuItem, Me.Speicherblock2ToolStripMenuItem, Me.Speicherblock3ToolStripMenuItem})
        Me.SpielLadenToolStripMenuItem.Image = My.Resources.Resources.back
        Me.SpielLadenToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SpielLadenToolStripMenuItem.Name = "SpielLadenToolStripMenuItem"
        Me.SpielLadenToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.SpielLadenToolStripMenuItem.Text = "Spiel Laden"
        '
        'Speicherblock1ToolStripMenuItem
        '
        Me.Speicherblock1ToolStripMenuItem.Name = "Speicherblock1ToolStripMenuItem"
        Me.Speicherblock1ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Speicherblock1ToolStripMenuItem.Text = "Speicherblock 1"
        '
        'Speicherblock2ToolStripMenuItem
        '
        Me.Speicherblock2ToolStripMenuItem.Name = "Speicherblock2ToolStripMenuItem"
        Me.Speicherblock2ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Speicherblock2ToolStripMenuItem.Text = "Speicherblock 2"
        '
        'Speicherblock3ToolStripMenuItem
        '
        Me.Speicherblock3ToolStripMenuItem.Name = "Speicherblock3ToolStripMenuItem"
        Me.Speicherblock3ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Speicherblock3ToolStripMenuItem.Text = "Speicherblock 3"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Image = My.Resources.Resources.config
        Me.EinstellungenToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'CheatToolStripMenuItem
        '
        Me.CheatToolStripMenuItem.Image = My.Resources.Resources.consolimg
        Me.CheatToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CheatToolStripMenuItem.Name = "CheatToolStripMenuItem"
        Me.CheatToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.CheatToolStripMenuItem.Text = "Console"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.cancel
        Me.ExitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.ExitToolStripMenuItem.Text = "Spiel Beenden"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1018, 739)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.effektsound1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgmusic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dorfforscherpicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfmannpicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfweibpicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wohnhauspicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unipicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.forschungpicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kasernepicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.steinminepicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.holzpicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goldminepicmain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mühlepicmain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.einfacherfronkämpfermain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents stein As System.Windows.Forms.TextBox
    Friend WithEvents einwohner As System.Windows.Forms.TextBox
    Friend WithEvents holz As System.Windows.Forms.TextBox
    Friend WithEvents nahrung As System.Windows.Forms.TextBox
    Friend WithEvents geld As System.Windows.Forms.TextBox
    Friend WithEvents maxeinwohner As System.Windows.Forms.TextBox
    Friend WithEvents nahrungtimer As System.Windows.Forms.Timer
    Friend WithEvents nahrunginterval As System.Windows.Forms.ProgressBar
    Friend WithEvents refresher As System.Windows.Forms.Timer
    Friend WithEvents goldinterval As System.Windows.Forms.ProgressBar
    Friend WithEvents goldtimer As System.Windows.Forms.Timer
    Friend WithEvents holzinterval As System.Windows.Forms.ProgressBar
    Friend WithEvents steininterval As System.Windows.Forms.ProgressBar
    Friend WithEvents holztimer1 As System.Windows.Forms.Timer
    Friend WithEvents steintimer As System.Windows.Forms.Timer
    Friend WithEvents SpielSpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpielLadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Speicherblock1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Speicherblock2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Speicherblock3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents weibarbeitholz As System.Windows.Forms.Label
    Friend WithEvents mannarbeitstein As System.Windows.Forms.Label
    Friend WithEvents mannarbeitgold As System.Windows.Forms.Label
    Friend WithEvents weibarbeitnahrung As System.Windows.Forms.Label
    Friend WithEvents CheatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents unibutton As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents kasernebutton As System.Windows.Forms.Button
    Friend WithEvents forschungbutton As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NeuesSpielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DieWeltToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MilitärAktionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HandelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SpielSpeichernToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpielLadenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bgmusic As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents effektsound1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents eisen As System.Windows.Forms.TextBox
    Friend WithEvents energiemax As System.Windows.Forms.TextBox
    Friend WithEvents energie As System.Windows.Forms.TextBox
    Friend WithEvents kohle As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents points As System.Windows.Forms.TextBox
    Friend WithEvents logbox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents unianzahlmain As System.Windows.Forms.Label
    Friend WithEvents unistatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents wohnhausstatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents wohnhausanzahlmain As System.Windows.Forms.Label
    Friend WithEvents mühlestatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents mühlenanzahlmain As System.Windows.Forms.Label
    Friend WithEvents goldminestatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents steinminestatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents goldmineabzahlmain As System.Windows.Forms.Label
    Friend WithEvents holzstatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents holzanzahlmain As System.Windows.Forms.Label
    Friend WithEvents forschunganzahlmain As System.Windows.Forms.Label
    Friend WithEvents steinmineanzahlmain As System.Windows.Forms.Label
    Friend WithEvents forschungstatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents kasernestatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents kaserneanzahlmain As System.Windows.Forms.Label
    Friend WithEvents wohnhauspicmain As System.Windows.Forms.PictureBox
    Friend WithEvents unipicmain As System.Windows.Forms.PictureBox
    Friend WithEvents forschungpicmain As System.Windows.Forms.PictureBox
    Friend WithEvents kasernepicmain As System.Windows.Forms.PictureBox
    Friend WithEvents steinminepicmain As System.Windows.Forms.PictureBox
    Friend WithEvents holzpicmain As System.Windows.Forms.PictureBox
    Friend WithEvents goldminepicmain As System.Windows.Forms.PictureBox
    Friend WithEvents mühlepicmain As System.Windows.Forms.PictureBox
    Friend WithEvents dorfforscheranzahlmain As System.Windows.Forms.Label
    Friend WithEvents dorfforscherstatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents dorfweibstatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents dorfmannstatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents dorfweibanzahlmain As System.Windows.Forms.Label
    Friend WithEvents dorfmannanzahlmain As System.Windows.Forms.Label
    Friend WithEvents dorfweibpicmain As System.Windows.Forms.PictureBox
    Friend WithEvents dorfmannpicmain As System.Windows.Forms.PictureBox
    Friend WithEvents dorfforscherpicmain As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents einfacherfrontkämpferstatusmain As System.Windows.Forms.ProgressBar
    Friend WithEvents einfacherfronkämpferanzahlmain As System.Windows.Forms.Label
    Friend WithEvents einfacherfronkämpfermain As System.Windows.Forms.PictureBox
    Friend WithEvents holzmenge As System.Windows.Forms.Label
    Friend WithEvents steinmenge As System.Windows.Forms.Label
    Friend WithEvents goldmenge As System.Windows.Forms.Label
    Friend WithEvents nahrungmenge As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents timeminute As System.Windows.Forms.TextBox
    Friend WithEvents timehour As System.Windows.Forms.TextBox
    Friend WithEvents spielzeittimer As System.Windows.Forms.Timer
    Friend WithEvents timesecond As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class
