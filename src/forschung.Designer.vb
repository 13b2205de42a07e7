<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class forschung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(forschung))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.energieforschungstatus = New System.Windows.Forms.ProgressBar()
        Me.energieforschungerforschen = New System.Windows.Forms.Button()
        Me.energieforschungdesc = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.sägewerkstatus = New System.Windows.Forms.ProgressBar()
        Me.sägewerkerforschen = New System.Windows.Forms.Button()
        Me.sägewerkdesc = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.eisenminestatus = New System.Windows.Forms.ProgressBar()
        Me.eisenmineerfoschen = New System.Windows.Forms.Button()
        Me.eisenminedesc = New System.Windows.Forms.TextBox()
        Me.kohleminestatus = New System.Windows.Forms.ProgressBar()
        Me.kohlemineerforschen = New System.Windows.Forms.Button()
        Me.kohleminedesc = New System.Windows.Forms.TextBox()
        Me.wärmekraftwerkstatus = New System.Windows.Forms.ProgressBar()
        Me.wärmekraftwerkerforschen = New System.Windows.Forms.Button()
        Me.wärmekraftwerkdesc = New System.Windows.Forms.TextBox()
        Me.materialforschungstatus = New System.Windows.Forms.ProgressBar()
        Me.materialforschungerforschen = New System.Windows.Forms.Button()
        Me.materialforschungdesc = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.materialforschungpic = New System.Windows.Forms.PictureBox()
        Me.energieforschungpic = New System.Windows.Forms.PictureBox()
        Me.wärmekraftwerkpic = New System.Windows.Forms.PictureBox()
        Me.kohleminepic = New System.Windows.Forms.PictureBox()
        Me.eisenminepic = New System.Windows.Forms.PictureBox()
        Me.sägewerkpic = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.materialforschungpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.energieforschungpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wärmekraftwerkpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kohleminepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eisenminepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sägewerkpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(594, 572)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.materialforschungstatus)
        Me.TabPage1.Controls.Add(Me.materialforschungerforschen)
        Me.TabPage1.Controls.Add(Me.materialforschungdesc)
        Me.TabPage1.Controls.Add(Me.materialforschungpic)
        Me.TabPage1.Controls.Add(Me.energieforschungstatus)
        Me.TabPage1.Controls.Add(Me.energieforschungerforschen)
        Me.TabPage1.Controls.Add(Me.energieforschungdesc)
        Me.TabPage1.Controls.Add(Me.energieforschungpic)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(586, 546)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Resourcen Forschung"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'energieforschungstatus
        '
        Me.energieforschungstatus.Location = New System.Drawing.Point(117, 73)
        Me.energieforschungstatus.Name = "energieforschungstatus"
        Me.energieforschungstatus.Size = New System.Drawing.Size(367, 18)
        Me.energieforschungstatus.TabIndex = 63
        '
        'energieforschungerforschen
        '
        Me.energieforschungerforschen.Location = New System.Drawing.Point(490, 68)
        Me.energieforschungerforschen.Name = "energieforschungerforschen"
        Me.energieforschungerforschen.Size = New System.Drawing.Size(75, 23)
        Me.energieforschungerforschen.TabIndex = 62
        Me.energieforschungerforschen.Text = "Erforschen"
        Me.energieforschungerforschen.UseVisualStyleBackColor = True
        '
        'energieforschungdesc
        '
        Me.energieforschungdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.energieforschungdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.energieforschungdesc.Location = New System.Drawing.Point(114, 3)
        Me.energieforschungdesc.Multiline = True
        Me.energieforschungdesc.Name = "energieforschungdesc"
        Me.energieforschungdesc.Size = New System.Drawing.Size(454, 91)
        Me.energieforschungdesc.TabIndex = 61
        Me.energieforschungdesc.Text = resources.GetString("energieforschungdesc.Text")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.wärmekraftwerkstatus)
        Me.TabPage2.Controls.Add(Me.wärmekraftwerkerforschen)
        Me.TabPage2.Controls.Add(Me.wärmekraftwerkdesc)
        Me.TabPage2.Controls.Add(Me.kohleminestatus)
        Me.TabPage2.Controls.Add(Me.kohlemineerforschen)
        Me.TabPage2.Controls.Add(Me.kohleminedesc)
        Me.TabPage2.Controls.Add(Me.eisenminestatus)
        Me.TabPage2.Controls.Add(Me.eisenmineerfoschen)
        Me.TabPage2.Controls.Add(Me.eisenminedesc)
        Me.TabPage2.Controls.Add(Me.wärmekraftwerkpic)
        Me.TabPage2.Controls.Add(Me.kohleminepic)
        Me.TabPage2.Controls.Add(Me.eisenminepic)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(586, 546)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Gebäude Forschung"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.sägewerkstatus)
        Me.TabPage3.Controls.Add(Me.sägewerkerforschen)
        Me.TabPage3.Controls.Add(Me.sägewerkdesc)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.sägewerkpic)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(586, 546)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Technik Forschung"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'sägewerkstatus
        '
        Me.sägewerkstatus.Location = New System.Drawing.Point(117, 73)
        Me.sägewerkstatus.Name = "sägewerkstatus"
        Me.sägewerkstatus.Size = New System.Drawing.Size(367, 18)
        Me.sägewerkstatus.TabIndex = 43
        '
        'sägewerkerforschen
        '
        Me.sägewerkerforschen.Location = New System.Drawing.Point(490, 68)
        Me.sägewerkerforschen.Name = "sägewerkerforschen"
        Me.sägewerkerforschen.Size = New System.Drawing.Size(75, 23)
        Me.sägewerkerforschen.TabIndex = 42
        Me.sägewerkerforschen.Text = "Erforschen"
        Me.sägewerkerforschen.UseVisualStyleBackColor = True
        '
        'sägewerkdesc
        '
        Me.sägewerkdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.sägewerkdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sägewerkdesc.Location = New System.Drawing.Point(114, 3)
        Me.sägewerkdesc.Multiline = True
        Me.sägewerkdesc.Name = "sägewerkdesc"
        Me.sägewerkdesc.Size = New System.Drawing.Size(454, 91)
        Me.sägewerkdesc.TabIndex = 41
        Me.sägewerkdesc.Text = resources.GetString("sägewerkdesc.Text")
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(486, 508)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 22)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "Schließen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'eisenminestatus
        '
        Me.eisenminestatus.Location = New System.Drawing.Point(117, 73)
        Me.eisenminestatus.Name = "eisenminestatus"
        Me.eisenminestatus.Size = New System.Drawing.Size(367, 18)
        Me.eisenminestatus.TabIndex = 49
        '
        'eisenmineerfoschen
        '
        Me.eisenmineerfoschen.Location = New System.Drawing.Point(490, 68)
        Me.eisenmineerfoschen.Name = "eisenmineerfoschen"
        Me.eisenmineerfoschen.Size = New System.Drawing.Size(75, 23)
        Me.eisenmineerfoschen.TabIndex = 48
        Me.eisenmineerfoschen.Text = "Erforschen"
        Me.eisenmineerfoschen.UseVisualStyleBackColor = True
        '
        'eisenminedesc
        '
        Me.eisenminedesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.eisenminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eisenminedesc.Location = New System.Drawing.Point(114, 3)
        Me.eisenminedesc.Multiline = True
        Me.eisenminedesc.Name = "eisenminedesc"
        Me.eisenminedesc.Size = New System.Drawing.Size(454, 91)
        Me.eisenminedesc.TabIndex = 47
        Me.eisenminedesc.Text = "Eisenmine - Gebäude" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kosten: 185 Holz || 2100 Geld || 214 St" & _
    "ein || 3 Arbeiter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erforschung de" & _
    "s Eisenerzes - beginn des Eisenabbaus." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dauer: 15 Minuten" & _
    ""
        '
        'kohleminestatus
        '
        Me.kohleminestatus.Location = New System.Drawing.Point(117, 170)
        Me.kohleminestatus.Name = "kohleminestatus"
        Me.kohleminestatus.Size = New System.Drawing.Size(367, 18)
        Me.kohleminestatus.TabIndex = 55
        '
        'kohlemineerforschen
        '
        Me.kohlemineerforschen.Location = New System.Drawing.Point(490, 165)
        Me.kohlemineerforschen.Name = "kohlemineerforschen"
        Me.kohlemineerforschen.Size = New System.Drawing.Size(75, 23)
        Me.kohlemineerforschen.TabIndex = 54
        Me.kohlemineerforschen.Text = "Erforschen"
        Me.kohlemineerforschen.UseVisualStyleBackColor = True
        '
        'kohleminedesc
        '
        Me.kohleminedesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.kohleminedesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kohleminedesc.Location = New System.Drawing.Point(114, 100)
        Me.kohleminedesc.Multiline = True
        Me.kohleminedesc.Name = "kohleminedesc"
        Me.kohleminedesc.Size = New System.Drawing.Size(454, 91)
        Me.kohleminedesc.TabIndex = 53
        Me.kohleminedesc.Text = "Kohlemine - Gebäude" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kosten: 78 Holz || 850 Geld || 30 Stein " & _
    "|| 120 Eisen || 2 Arbeiter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erfor" & _
    "scht das Gewinnen von Kohle tief unter der Erde." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Benötigt Ei" & _
    "senmine || Dauer: 30 Minuten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'wärmekraftwerkstatus
        '
        Me.wärmekraftwerkstatus.Location = New System.Drawing.Point(117, 267)
        Me.wärmekraftwerkstatus.Name = "wärmekraftwerkstatus"
        Me.wärmekraftwerkstatus.Size = New System.Drawing.Size(367, 18)
        Me.wärmekraftwerkstatus.TabIndex = 61
        '
        'wärmekraftwerkerforschen
        '
        Me.wärmekraftwerkerforschen.Location = New System.Drawing.Point(490, 262)
        Me.wärmekraftwerkerforschen.Name = "wärmekraftwerkerforschen"
        Me.wärmekraftwerkerforschen.Size = New System.Drawing.Size(75, 23)
        Me.wärmekraftwerkerforschen.TabIndex = 60
        Me.wärmekraftwerkerforschen.Text = "Erforschen"
        Me.wärmekraftwerkerforschen.UseVisualStyleBackColor = True
        '
        'wärmekraftwerkdesc
        '
        Me.wärmekraftwerkdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.wärmekraftwerkdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wärmekraftwerkdesc.Location = New System.Drawing.Point(114, 197)
        Me.wärmekraftwerkdesc.Multiline = True
        Me.wärmekraftwerkdesc.Name = "wärmekraftwerkdesc"
        Me.wärmekraftwerkdesc.Size = New System.Drawing.Size(454, 91)
        Me.wärmekraftwerkdesc.TabIndex = 59
        Me.wärmekraftwerkdesc.Text = "Wärmekraftwerk - Gebäude" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kosten: 544 Eisen || 3149 Geld || 2128" & _
    " Kohle || 8 Arbeiter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ein Wärmekr" & _
    "aftwerk gewinnt Energie aus der verbrennung von Kohle." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dauer: 50 Minuten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'materialforschungstatus
        '
        Me.materialforschungstatus.Location = New System.Drawing.Point(117, 170)
        Me.materialforschungstatus.Name = "materialforschungstatus"
        Me.materialforschungstatus.Size = New System.Drawing.Size(367, 18)
        Me.materialforschungstatus.TabIndex = 67
        '
        'materialforschungerforschen
        '
        Me.materialforschungerforschen.Location = New System.Drawing.Point(490, 165)
        Me.materialforschungerforschen.Name = "materialforschungerforschen"
        Me.materialforschungerforschen.Size = New System.Drawing.Size(75, 23)
        Me.materialforschungerforschen.TabIndex = 66
        Me.materialforschungerforschen.Text = "Erforschen"
        Me.materialforschungerforschen.UseVisualStyleBackColor = True
        '
        'materialforschungdesc
        '
        Me.materialforschungdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.materialforschungdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.materialforschungdesc.Location = New System.Drawing.Point(114, 100)
        Me.materialforschungdesc.Multiline = True
        Me.materialforschungdesc.Name = "materialforschungdesc"
        Me.materialforschungdesc.Size = New System.Drawing.Size(454, 91)
        Me.materialforschungdesc.TabIndex = 65
        Me.materialforschungdesc.Text = "Materialforschung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kosten: 280 Holz || 735 Geld || 122 Stei" & _
    "n || 222 Nahrung || 2 Arbeiter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Mate" & _
    "rialforschung erforscht neue Materialien und Resourcen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dauer: 15 Minuten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(499, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Level:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(541, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Location = New System.Drawing.Point(541, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Location = New System.Drawing.Point(499, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Level:"
        '
        'materialforschungpic
        '
        Me.materialforschungpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.materialforschungpic.Image = Global.WarLegacy.My.Resources.Resources.materials
        Me.materialforschungpic.Location = New System.Drawing.Point(8, 100)
        Me.materialforschungpic.Name = "materialforschungpic"
        Me.materialforschungpic.Size = New System.Drawing.Size(100, 91)
        Me.materialforschungpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.materialforschungpic.TabIndex = 64
        Me.materialforschungpic.TabStop = False
        '
        'energieforschungpic
        '
        Me.energieforschungpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.energieforschungpic.Image = Global.WarLegacy.My.Resources.Resources.energy
        Me.energieforschungpic.Location = New System.Drawing.Point(8, 3)
        Me.energieforschungpic.Name = "energieforschungpic"
        Me.energieforschungpic.Size = New System.Drawing.Size(100, 91)
        Me.energieforschungpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.energieforschungpic.TabIndex = 60
        Me.energieforschungpic.TabStop = False
        '
        'wärmekraftwerkpic
        '
        Me.wärmekraftwerkpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wärmekraftwerkpic.Image = Global.WarLegacy.My.Resources.Resources.warmekraftwerk
        Me.wärmekraftwerkpic.Location = New System.Drawing.Point(8, 197)
        Me.wärmekraftwerkpic.Name = "wärmekraftwerkpic"
        Me.wärmekraftwerkpic.Size = New System.Drawing.Size(100, 91)
        Me.wärmekraftwerkpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.wärmekraftwerkpic.TabIndex = 58
        Me.wärmekraftwerkpic.TabStop = False
        '
        'kohleminepic
        '
        Me.kohleminepic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kohleminepic.Image = Global.WarLegacy.My.Resources.Resources.kohlemine
        Me.kohleminepic.Location = New System.Drawing.Point(8, 100)
        Me.kohleminepic.Name = "kohleminepic"
        Me.kohleminepic.Size = New System.Drawing.Size(100, 91)
        Me.kohleminepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.kohleminepic.TabIndex = 52
        Me.kohleminepic.TabStop = False
        '
        'eisenminepic
        '
        Me.eisenminepic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eisenminepic.Image = Global.WarLegacy.My.Resources.Resources.Eisenmine
        Me.eisenminepic.Location = New System.Drawing.Point(8, 3)
        Me.eisenminepic.Name = "eisenminepic"
        Me.eisenminepic.Size = New System.Drawing.Size(100, 91)
        Me.eisenminepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.eisenminepic.TabIndex = 46
        Me.eisenminepic.TabStop = False
        '
        'sägewerkpic
        '
        Me.sägewerkpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sägewerkpic.Image = Global.WarLegacy.My.Resources.Resources.sägewerk
        Me.sägewerkpic.Location = New System.Drawing.Point(8, 3)
        Me.sägewerkpic.Name = "sägewerkpic"
        Me.sägewerkpic.Size = New System.Drawing.Size(100, 91)
        Me.sägewerkpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sägewerkpic.TabIndex = 40
        Me.sägewerkpic.TabStop = False
        '
        'forschung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 572)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "forschung"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Forschungs Station"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.materialforschungpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.energieforschungpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wärmekraftwerkpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kohleminepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eisenminepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sägewerkpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents energieforschungstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents energieforschungerforschen As System.Windows.Forms.Button
    Friend WithEvents energieforschungdesc As System.Windows.Forms.TextBox
    Friend WithEvents energieforschungpic As System.Windows.Forms.PictureBox
    Friend WithEvents sägewerkstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents sägewerkerforschen As System.Windows.Forms.Button
    Friend WithEvents sägewerkdesc As System.Windows.Forms.TextBox
    Friend WithEvents sägewerkpic As System.Windows.Forms.PictureBox
    Friend WithEvents eisenminestatus As System.Windows.Forms.ProgressBar
    Friend WithEvents eisenmineerfoschen As System.Windows.Forms.Button
    Friend WithEvents eisenminedesc As System.Windows.Forms.TextBox
    Friend WithEvents eisenminepic As System.Windows.Forms.PictureBox
    Friend WithEvents kohleminestatus As System.Windows.Forms.ProgressBar
    Friend WithEvents kohlemineerforschen As System.Windows.Forms.Button
    Friend WithEvents kohleminedesc As System.Windows.Forms.TextBox
    Friend WithEvents kohleminepic As System.Windows.Forms.PictureBox
    Friend WithEvents wärmekraftwerkstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents wärmekraftwerkerforschen As System.Windows.Forms.Button
    Friend WithEvents wärmekraftwerkdesc As System.Windows.Forms.TextBox
    Friend WithEvents wärmekraftwerkpic As System.Windows.Forms.PictureBox
    Friend WithEvents materialforschungstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents materialforschungerforschen As System.Windows.Forms.Button
    Friend WithEvents materialforschungdesc As System.Windows.Forms.TextBox
    Friend WithEvents materialforschungpic As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
