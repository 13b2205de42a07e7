<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class weibarbeit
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
        Me.arbeitzuweisenclose = New System.Windows.Forms.Button()
        Me.nahrungweibarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.holzweibarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.nahrungweibarbeitdesc = New System.Windows.Forms.Label()
        Me.nahrungweibarbeitzuweisen = New System.Windows.Forms.Button()
        Me.holzweibarbeitzuweisen = New System.Windows.Forms.Button()
        Me.holzweibarbeitdesc = New System.Windows.Forms.Label()
        Me.securetimer = New System.Windows.Forms.Timer(Me.components)
        Me.nahrungweibarbeitweg = New System.Windows.Forms.Button()
        Me.holzweibarbeitweg = New System.Windows.Forms.Button()
        Me.nahrungweibarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.holzweibarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.mühlepicweibarbeit = New System.Windows.Forms.PictureBox()
        Me.holzpicweibarbeit = New System.Windows.Forms.PictureBox()
        Me.dorfweibpicarbeitzuweisen = New System.Windows.Forms.PictureBox()
        CType(Me.nahrungweibarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.holzweibarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nahrungweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.holzweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mühlepicweibarbeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.holzpicweibarbeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'arbeitzuweisenclose
        '
        Me.arbeitzuweisenclose.Location = New System.Drawing.Point(488, 226)
        Me.arbeitzuweisenclose.Name = "arbeitzuweisenclose"
        Me.arbeitzuweisenclose.Size = New System.Drawing.Size(84, 22)
        Me.arbeitzuweisenclose.TabIndex = 34
        Me.arbeitzuweisenclose.Text = "Schließen"
        Me.arbeitzuweisenclose.UseVisualStyleBackColor = True
        '
        'nahrungweibarbeitanzahl
        '
        Me.nahrungweibarbeitanzahl.Location = New System.Drawing.Point(68, 42)
        Me.nahrungweibarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nahrungweibarbeitanzahl.Name = "nahrungweibarbeitanzahl"
        Me.nahrungweibarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.nahrungweibarbeitanzahl.TabIndex = 37
        '
        'holzweibarbeitanzahl
        '
        Me.holzweibarbeitanzahl.Location = New System.Drawing.Point(68, 98)
        Me.holzweibarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.holzweibarbeitanzahl.Name = "holzweibarbeitanzahl"
        Me.holzweibarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.holzweibarbeitanzahl.TabIndex = 38
        '
        'nahrungweibarbeitdesc
        '
        Me.nahrungweibarbeitdesc.AutoSize = True
        Me.nahrungweibarbeitdesc.Location = New System.Drawing.Point(68, 26)
        Me.nahrungweibarbeitdesc.Name = "nahrungweibarbeitdesc"
        Me.nahrungweibarbeitdesc.Size = New System.Drawing.Size(284, 13)
        Me.nahrungweibarbeitdesc.TabIndex = 39
        Me.nahrungweibarbeitdesc.Text = "Wieviele weibliche Einwohner sollen Nahrung beschaffen?"
        '
        'nahrungweibarbeitzuweisen
        '
        Me.nahrungweibarbeitzuweisen.Enabled = False
        Me.nahrungweibarbeitzuweisen.Location = New System.Drawing.Point(117, 42)
        Me.nahrungweibarbeitzuweisen.Name = "nahrungweibarbeitzuweisen"
        Me.nahrungweibarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.nahrungweibarbeitzuweisen.TabIndex = 40
        Me.nahrungweibarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.nahrungweibarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'holzweibarbeitzuweisen
        '
        Me.holzweibarbeitzuweisen.Enabled = False
        Me.holzweibarbeitzuweisen.Location = New System.Drawing.Point(117, 98)
        Me.holzweibarbeitzuweisen.Name = "holzweibarbeitzuweisen"
        Me.holzweibarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.holzweibarbeitzuweisen.TabIndex = 42
        Me.holzweibarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.holzweibarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'holzweibarbeitdesc
        '
        Me.holzweibarbeitdesc.AutoSize = True
        Me.holzweibarbeitdesc.Location = New System.Drawing.Point(68, 82)
        Me.holzweibarbeitdesc.Name = "holzweibarbeitdesc"
        Me.holzweibarbeitdesc.Size = New System.Drawing.Size(249, 13)
        Me.holzweibarbeitdesc.TabIndex = 41
        Me.holzweibarbeitdesc.Text = "Wieviele weibliche Einwohner sollen Holz Hacken?"
        '
        'securetimer
        '
        '
        'nahrungweibarbeitweg
        '
        Me.nahrungweibarbeitweg.Enabled = False
        Me.nahrungweibarbeitweg.Location = New System.Drawing.Point(256, 42)
        Me.nahrungweibarbeitweg.Name = "nahrungweibarbeitweg"
        Me.nahrungweibarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.nahrungweibarbeitweg.TabIndex = 43
        Me.nahrungweibarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.nahrungweibarbeitweg.UseVisualStyleBackColor = True
        '
        'holzweibarbeitweg
        '
        Me.holzweibarbeitweg.Enabled = False
        Me.holzweibarbeitweg.Location = New System.Drawing.Point(256, 98)
        Me.holzweibarbeitweg.Name = "holzweibarbeitweg"
        Me.holzweibarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.holzweibarbeitweg.TabIndex = 44
        Me.holzweibarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.holzweibarbeitweg.UseVisualStyleBackColor = True
        '
        'nahrungweibarbeitweganzahl
        '
        Me.nahrungweibarbeitweganzahl.Location = New System.Drawing.Point(395, 42)
        Me.nahrungweibarbeitweganzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nahrungweibarbeitweganzahl.Name = "nahrungweibarbeitweganzahl"
        Me.nahrungweibarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.nahrungweibarbeitweganzahl.TabIndex = 45
        '
        'holzweibarbeitweganzahl
        '
        Me.holzweibarbeitweganzahl.Location = New System.Drawing.Point(395, 98)
        Me.holzweibarbeitweganzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.holzweibarbeitweganzahl.Name = "holzweibarbeitweganzahl"
        Me.holzweibarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.holzweibarbeitweganzahl.TabIndex = 46
        '
        'mühlepicweibarbeit
        '
        Me.mühlepicweibarbeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mühlepicweibarbeit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mühlepicweibarbeit.Image = My.Resources.Resources.Windmill_256x256
        Me.mühlepicweibarbeit.Location = New System.Drawing.Point(12, 12)
        Me.mühlepicweibarbeit.Name = "mühlepicweibarbeit"
        Me.mühlepicweibarbeit.Size = New System.Drawing.Size(50, 50)
        Me.mühlepicweibarbeit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.mühlepicweibarbeit.TabIndex = 36
        Me.mühlepicweibarbeit.TabStop = False
        '
        'holzpicweibarbeit
        '
        Me.holzpicweibarbeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.holzpicweibarbeit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.holzpicweibarbeit.Image = My.Resources.Resources.Axe_icon
        Me.holzpicweibarbeit.Location = New System.Drawing.Point(12, 68)
        Me.holzpicweibarbeit.Name = "holzpicweibarbeit"
        Me.holzpicweibarbeit.Size = New System.Drawing.Size(50, 50)
        Me.holzpicweibarbeit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.holzpicweibarbeit.TabIndex = 35
        Me.holzpicweibarbeit.TabStop = False
        '
        'dorfweibpicarbeitzuweisen
        '
        Me.dorfweibpicarbeitzuweisen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfweibpicarbeitzuweisen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfweibpicarbeitzuweisen.Enabled = False
        Me.dorfweibpicarbeitzuweisen.Image = My.Resources.Resources.Female_User_256x256
        Me.dorfweibpicarbeitzuweisen.Location = New System.Drawing.Point(467, 13)
        Me.dorfweibpicarbeitzuweisen.Name = "dorfweibpicarbeitzuweisen"
        Me.dorfweibpicarbeitzuweisen.Size = New System.Drawing.Size(105, 105)
        Me.dorfweibpicarbeitzuweisen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfweibpicarbeitzuweisen.TabIndex = 60
        Me.dorfweibpicarbeitzuweisen.TabStop = False
        '
        'weibarbeit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.dorfweibpicarbeitzuweisen)
        Me.Controls.Add(Me.holzweibarbeitweganzahl)
        Me.Controls.Add(Me.nahrungweibarbeitweganzahl)
        Me.Controls.Add(Me.holzweibarbeitweg)
        Me.Controls.Add(Me.nahrungweibarbeitweg)
        Me.Controls.Add(Me.holzweibarbeitzuweisen)
        Me.Controls.Add(Me.holzweibarbeitdesc)
        Me.Controls.Add(Me.nahrungweibarbeitzuweisen)
        Me.Controls.Add(Me.nahrungweibarbeitdesc)
        Me.Controls.Add(Me.holzweibarbeitanzahl)
        Me.Controls.Add(Me.nahrungweibarbeitanzahl)
        Me.Controls.Add(Me.mühlepicweibarbeit)
        Me.Controls.Add(Me.holzpicweibarbeit)
        Me.Controls.Add(Me.arbeitzuweisenclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "weibarbeit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Weiblicher Dorfbewohner - Arbeit Zuweisen"
        Me.TopMost = True
        CType(Me.nahrungweibarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.holzweibarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nahrungweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.holzweibarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mühlepicweibarbeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.holzpicweibarbeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfweibpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents arbeitzuweisenclose As System.Windows.Forms.Button
    Friend WithEvents mühlepicweibarbeit As System.Windows.Forms.PictureBox
    Friend WithEvents holzpicweibarbeit As System.Windows.Forms.PictureBox
    Friend WithEvents nahrungweibarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents holzweibarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents nahrungweibarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents nahrungweibarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents holzweibarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents holzweibarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents securetimer As System.Windows.Forms.Timer
    Friend WithEvents nahrungweibarbeitweg As System.Windows.Forms.Button
    Friend WithEvents holzweibarbeitweg As System.Windows.Forms.Button
    Friend WithEvents nahrungweibarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents holzweibarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents dorfweibpicarbeitzuweisen As System.Windows.Forms.PictureBox
End Class
