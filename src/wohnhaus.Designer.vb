<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wohnhaus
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
        Me.dorfweibanzahl = New System.Windows.Forms.Label()
        Me.dorfweiblabel = New System.Windows.Forms.Label()
        Me.dorfweibstatus = New System.Windows.Forms.ProgressBar()
        Me.dorfweibbau = New System.Windows.Forms.Button()
        Me.dorfweibdesc = New System.Windows.Forms.TextBox()
        Me.dorfmannanzahl = New System.Windows.Forms.Label()
        Me.dorfmannlabel = New System.Windows.Forms.Label()
        Me.dorfmannstatus = New System.Windows.Forms.ProgressBar()
        Me.dorfmannbau = New System.Windows.Forms.Button()
        Me.dorfmanndesc = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.weibtimer = New System.Windows.Forms.Timer(Me.components)
        Me.manntimer = New System.Windows.Forms.Timer(Me.components)
        Me.securtimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.dorfforscheranzahl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.dorfmannpic = New System.Windows.Forms.PictureBox()
        Me.dorfweibpic = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfmannpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfweibpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dorfweibanzahl
        '
        Me.dorfweibanzahl.AutoSize = True
        Me.dorfweibanzahl.Location = New System.Drawing.Point(530, 14)
        Me.dorfweibanzahl.Name = "dorfweibanzahl"
        Me.dorfweibanzahl.Size = New System.Drawing.Size(13, 13)
        Me.dorfweibanzahl.TabIndex = 30
        Me.dorfweibanzahl.Text = "2"
        Me.dorfweibanzahl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dorfweiblabel
        '
        Me.dorfweiblabel.AutoSize = True
        Me.dorfweiblabel.Location = New System.Drawing.Point(441, 14)
        Me.dorfweiblabel.Name = "dorfweiblabel"
        Me.dorfweiblabel.Size = New System.Drawing.Size(83, 13)
        Me.dorfweiblabel.TabIndex = 29
        Me.dorfweiblabel.Text = "Aktuelle Anzahl:"
        '
        'dorfweibstatus
        '
        Me.dorfweibstatus.Location = New System.Drawing.Point(121, 77)
        Me.dorfweibstatus.Name = "dorfweibstatus"
        Me.dorfweibstatus.Size = New System.Drawing.Size(367, 23)
        Me.dorfweibstatus.TabIndex = 28
        '
        'dorfweibbau
        '
        Me.dorfweibbau.Location = New System.Drawing.Point(494, 77)
        Me.dorfweibbau.Name = "dorfweibbau"
        Me.dorfweibbau.Size = New System.Drawing.Size(75, 23)
        Me.dorfweibbau.TabIndex = 27
        Me.dorfweibbau.Text = "Bauen"
        Me.dorfweibbau.UseVisualStyleBackColor = True
        '
        'dorfweibdesc
        '
        Me.dorfweibdesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dorfweibdesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfweibdesc.Location = New System.Drawing.Point(118, 12)
        Me.dorfweibdesc.Multiline = True
        Me.dorfweibdesc.Name = "dorfweibdesc"
        Me.dorfweibdesc.Size = New System.Drawing.Size(466, 91)
        Me.dorfweibdesc.TabIndex = 26
        Me.dorfweibdesc.Text = "Weiblicher Dorfbewohner - Kosten: 22 Nahrung || 49 Geld" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ermöglicht dir schneller Nahrungs-Resourcen und Tätigkeiten zu vollenden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+1 Einwohner (Ver" & _
            "braucht pro Stunde 5 Nahrung)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'dorfmannanzahl
        '
        Me.dorfmannanzahl.AutoSize = True
        Me.dorfmannanzahl.Location = New System.Drawing.Point(530, 111)
        Me.dorfmannanzahl.Name = "dorfmannanzahl"
        Me.dorfmannanzahl.Size = New System.Drawing.Size(13, 13)
        Me.dorfmannanzahl.TabIndex = 36
        Me.dorfmannanzahl.Text = "1"
        Me.dorfmannanzahl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dorfmannlabel
        '
        Me.dorfmannlabel.AutoSize = True
        Me.dorfmannlabel.Location = New System.Drawing.Point(441, 111)
        Me.dorfmannlabel.Name = "dorfmannlabel"
        Me.dorfmannlabel.Size = New System.Drawing.Size(83, 13)
        Me.dorfmannlabel.TabIndex = 35
        Me.dorfmannlabel.Text = "Aktuelle Anzahl:"
        '
        'dorfmannstatus
        '
        Me.dorfmannstatus.Location = New System.Drawing.Point(121, 174)
        Me.dorfmannstatus.Name = "dorfmannstatus"
        Me.dorfmannstatus.Size = New System.Drawing.Size(367, 23)
        Me.dorfmannstatus.TabIndex = 34
        '
        'dorfmannbau
        '
        Me.dorfmannbau.Location = New System.Drawing.Point(494, 174)
        Me.dorfmannbau.Name = "dorfmannbau"
        Me.dorfmannbau.Size = New System.Drawing.Size(75, 23)
        Me.dorfmannbau.TabIndex = 33
        Me.dorfmannbau.Text = "Bauen"
        Me.dorfmannbau.UseVisualStyleBackColor = True
        '
        'dorfmanndesc
        '
        Me.dorfmanndesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dorfmanndesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfmanndesc.Location = New System.Drawing.Point(118, 109)
        Me.dorfmanndesc.Multiline = True
        Me.dorfmanndesc.Name = "dorfmanndesc"
        Me.dorfmanndesc.Size = New System.Drawing.Size(466, 91)
        Me.dorfmanndesc.TabIndex = 32
        Me.dorfmanndesc.Text = "Männlicher Dorfbewohner - Kosten: 52 Nahrung || 49 Geld" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ermöglicht" & _
            " dir schneller Stein/Gold-Resourcen und Tätigkeiten zu vollenden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+1 Einwohner (Verbraucht pro Stunde 5 Nahrung)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(498, 538)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 22)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "Schließen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'weibtimer
        '
        '
        'manntimer
        '
        '
        'securtimer
        '
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(121, 271)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(367, 23)
        Me.ProgressBar1.TabIndex = 41
        Me.ProgressBar1.Visible = False
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(494, 271)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "Bauen"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(118, 206)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(466, 91)
        Me.TextBox1.TabIndex = 39
        Me.TextBox1.Text = "Wissenschaftler- Kosten: 532 Nahrung || 290 Geld  || 160 Holz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ermöglicht dir im Fo" & _
            "rschungslabor neue Gebäude und Techniken zu erforschen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+1 Einwohner (Verbraucht pro Stunde 10 Nahrung)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox1.Visible = False
        '
        'dorfforscheranzahl
        '
        Me.dorfforscheranzahl.AutoSize = True
        Me.dorfforscheranzahl.Location = New System.Drawing.Point(530, 208)
        Me.dorfforscheranzahl.Name = "dorfforscheranzahl"
        Me.dorfforscheranzahl.Size = New System.Drawing.Size(13, 13)
        Me.dorfforscheranzahl.TabIndex = 43
        Me.dorfforscheranzahl.Text = "0"
        Me.dorfforscheranzahl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dorfforscheranzahl.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(441, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Aktuelle Anzahl:"
        Me.Label2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 206)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'dorfmannpic
        '
        Me.dorfmannpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfmannpic.Image = My.Resources.Resources.Male_User_256x256
        Me.dorfmannpic.Location = New System.Drawing.Point(12, 109)
        Me.dorfmannpic.Name = "dorfmannpic"
        Me.dorfmannpic.Size = New System.Drawing.Size(100, 91)
        Me.dorfmannpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfmannpic.TabIndex = 31
        Me.dorfmannpic.TabStop = False
        '
        'dorfweibpic
        '
        Me.dorfweibpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfweibpic.Image = My.Resources.Resources.Female_User_256x256
        Me.dorfweibpic.Location = New System.Drawing.Point(12, 12)
        Me.dorfweibpic.Name = "dorfweibpic"
        Me.dorfweibpic.Size = New System.Drawing.Size(100, 91)
        Me.dorfweibpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfweibpic.TabIndex = 25
        Me.dorfweibpic.TabStop = False
        '
        'wohnhaus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 568)
        Me.ControlBox = False
        Me.Controls.Add(Me.dorfforscheranzahl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.dorfmannanzahl)
        Me.Controls.Add(Me.dorfmannlabel)
        Me.Controls.Add(Me.dorfmannstatus)
        Me.Controls.Add(Me.dorfmannbau)
        Me.Controls.Add(Me.dorfmanndesc)
        Me.Controls.Add(Me.dorfmannpic)
        Me.Controls.Add(Me.dorfweibanzahl)
        Me.Controls.Add(Me.dorfweiblabel)
        Me.Controls.Add(Me.dorfweibstatus)
        Me.Controls.Add(Me.dorfweibbau)
        Me.Controls.Add(Me.dorfweibdesc)
        Me.Controls.Add(Me.dorfweibpic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "wohnhaus"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wohnhaus - Eigenschaften"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfmannpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfweibpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dorfweibanzahl As System.Windows.Forms.Label
    Friend WithEvents dorfweiblabel As System.Windows.Forms.Label
    Friend WithEvents dorfweibstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents dorfweibbau As System.Windows.Forms.Button
    Friend WithEvents dorfweibdesc As System.Windows.Forms.TextBox
    Friend WithEvents dorfweibpic As System.Windows.Forms.PictureBox
    Friend WithEvents dorfmannanzahl As System.Windows.Forms.Label
    Friend WithEvents dorfmannlabel As System.Windows.Forms.Label
    Friend WithEvents dorfmannstatus As System.Windows.Forms.ProgressBar
    Friend WithEvents dorfmannbau As System.Windows.Forms.Button
    Friend WithEvents dorfmanndesc As System.Windows.Forms.TextBox
    Friend WithEvents dorfmannpic As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents weibtimer As System.Windows.Forms.Timer
    Friend WithEvents manntimer As System.Windows.Forms.Timer
    Friend WithEvents securtimer As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents dorfforscheranzahl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
