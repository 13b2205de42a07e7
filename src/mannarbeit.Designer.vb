<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mannarbeit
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
        Me.steinmannarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.goldmannarbeitweganzahl = New System.Windows.Forms.NumericUpDown()
        Me.steinmannarbeitweg = New System.Windows.Forms.Button()
        Me.goldmannarbeitweg = New System.Windows.Forms.Button()
        Me.steinmannarbeitzuweisen = New System.Windows.Forms.Button()
        Me.steinmannarbeitdesc = New System.Windows.Forms.Label()
        Me.goldmannarbeitzuweisen = New System.Windows.Forms.Button()
        Me.goldmannarbeitdesc = New System.Windows.Forms.Label()
        Me.steinmannarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.goldmannarbeitanzahl = New System.Windows.Forms.NumericUpDown()
        Me.goldpicmannarbeit = New System.Windows.Forms.PictureBox()
        Me.steinpicmannarbeit = New System.Windows.Forms.PictureBox()
        Me.dorfmannpicarbeitzuweisen = New System.Windows.Forms.PictureBox()
        Me.securetimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.steinmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goldmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.steinmannarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goldmannarbeitanzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goldpicmannarbeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.steinpicmannarbeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dorfmannpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'arbeitzuweisenclose
        '
        Me.arbeitzuweisenclose.Location = New System.Drawing.Point(488, 226)
        Me.arbeitzuweisenclose.Name = "arbeitzuweisenclose"
        Me.arbeitzuweisenclose.Size = New System.Drawing.Size(84, 22)
        Me.arbeitzuweisenclose.TabIndex = 35
        Me.arbeitzuweisenclose.Text = "Schließen"
        Me.arbeitzuweisenclose.UseVisualStyleBackColor = True
        '
        'steinmannarbeitweganzahl
        '
        Me.steinmannarbeitweganzahl.Location = New System.Drawing.Point(395, 98)
        Me.steinmannarbeitweganzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.steinmannarbeitweganzahl.Name = "steinmannarbeitweganzahl"
        Me.steinmannarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.steinmannarbeitweganzahl.TabIndex = 58
        '
        'goldmannarbeitweganzahl
        '
        Me.goldmannarbeitweganzahl.Location = New System.Drawing.Point(395, 42)
        Me.goldmannarbeitweganzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.goldmannarbeitweganzahl.Name = "goldmannarbeitweganzahl"
        Me.goldmannarbeitweganzahl.Size = New System.Drawing.Size(43, 20)
        Me.goldmannarbeitweganzahl.TabIndex = 57
        '
        'steinmannarbeitweg
        '
        Me.steinmannarbeitweg.Enabled = False
        Me.steinmannarbeitweg.Location = New System.Drawing.Point(256, 98)
        Me.steinmannarbeitweg.Name = "steinmannarbeitweg"
        Me.steinmannarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.steinmannarbeitweg.TabIndex = 56
        Me.steinmannarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.steinmannarbeitweg.UseVisualStyleBackColor = True
        '
        'goldmannarbeitweg
        '
        Me.goldmannarbeitweg.Enabled = False
        Me.goldmannarbeitweg.Location = New System.Drawing.Point(256, 42)
        Me.goldmannarbeitweg.Name = "goldmannarbeitweg"
        Me.goldmannarbeitweg.Size = New System.Drawing.Size(133, 20)
        Me.goldmannarbeitweg.TabIndex = 55
        Me.goldmannarbeitweg.Text = "Aufgabe Wegnehmen"
        Me.goldmannarbeitweg.UseVisualStyleBackColor = True
        '
        'steinmannarbeitzuweisen
        '
        Me.steinmannarbeitzuweisen.Enabled = False
        Me.steinmannarbeitzuweisen.Location = New System.Drawing.Point(117, 98)
        Me.steinmannarbeitzuweisen.Name = "steinmannarbeitzuweisen"
        Me.steinmannarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.steinmannarbeitzuweisen.TabIndex = 54
        Me.steinmannarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.steinmannarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'steinmannarbeitdesc
        '
        Me.steinmannarbeitdesc.AutoSize = True
        Me.steinmannarbeitdesc.Location = New System.Drawing.Point(68, 82)
        Me.steinmannarbeitdesc.Name = "steinmannarbeitdesc"
        Me.steinmannarbeitdesc.Size = New System.Drawing.Size(260, 13)
        Me.steinmannarbeitdesc.TabIndex = 53
        Me.steinmannarbeitdesc.Text = "Wieviele männliche Einwohner sollen Stein abbauen?"
        '
        'goldmannarbeitzuweisen
        '
        Me.goldmannarbeitzuweisen.Enabled = False
        Me.goldmannarbeitzuweisen.Location = New System.Drawing.Point(117, 42)
        Me.goldmannarbeitzuweisen.Name = "goldmannarbeitzuweisen"
        Me.goldmannarbeitzuweisen.Size = New System.Drawing.Size(133, 20)
        Me.goldmannarbeitzuweisen.TabIndex = 52
        Me.goldmannarbeitzuweisen.Text = "Arbeit Zuweisen"
        Me.goldmannarbeitzuweisen.UseVisualStyleBackColor = True
        '
        'goldmannarbeitdesc
        '
        Me.goldmannarbeitdesc.AutoSize = True
        Me.goldmannarbeitdesc.Location = New System.Drawing.Point(68, 26)
        Me.goldmannarbeitdesc.Name = "goldmannarbeitdesc"
        Me.goldmannarbeitdesc.Size = New System.Drawing.Size(269, 13)
        Me.goldmannarbeitdesc.TabIndex = 51
        Me.goldmannarbeitdesc.Text = "Wieviele männliche Einwohner sollen Gold beschaffen?"
        '
        'steinmannarbeitanzahl
        '
        Me.steinmannarbeitanzahl.Location = New System.Drawing.Point(68, 98)
        Me.steinmannarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.steinmannarbeitanzahl.Name = "steinmannarbeitanzahl"
        Me.steinmannarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.steinmannarbeitanzahl.TabIndex = 50
        '
        'goldmannarbeitanzahl
        '
        Me.goldmannarbeitanzahl.Location = New System.Drawing.Point(68, 42)
        Me.goldmannarbeitanzahl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.goldmannarbeitanzahl.Name = "goldmannarbeitanzahl"
        Me.goldmannarbeitanzahl.Size = New System.Drawing.Size(43, 20)
        Me.goldmannarbeitanzahl.TabIndex = 49
        '
        'goldpicmannarbeit
        '
        Me.goldpicmannarbeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.goldpicmannarbeit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.goldpicmannarbeit.Image = My.Resources.Resources.Gold_mine
        Me.goldpicmannarbeit.Location = New System.Drawing.Point(12, 12)
        Me.goldpicmannarbeit.Name = "goldpicmannarbeit"
        Me.goldpicmannarbeit.Size = New System.Drawing.Size(50, 50)
        Me.goldpicmannarbeit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.goldpicmannarbeit.TabIndex = 48
        Me.goldpicmannarbeit.TabStop = False
        '
        'steinpicmannarbeit
        '
        Me.steinpicmannarbeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.steinpicmannarbeit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.steinpicmannarbeit.Image = My.Resources.Resources.Steinmine
        Me.steinpicmannarbeit.Location = New System.Drawing.Point(12, 68)
        Me.steinpicmannarbeit.Name = "steinpicmannarbeit"
        Me.steinpicmannarbeit.Size = New System.Drawing.Size(50, 50)
        Me.steinpicmannarbeit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.steinpicmannarbeit.TabIndex = 47
        Me.steinpicmannarbeit.TabStop = False
        '
        'dorfmannpicarbeitzuweisen
        '
        Me.dorfmannpicarbeitzuweisen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dorfmannpicarbeitzuweisen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorfmannpicarbeitzuweisen.Enabled = False
        Me.dorfmannpicarbeitzuweisen.Image = My.Resources.Resources.Male_User_256x256
        Me.dorfmannpicarbeitzuweisen.Location = New System.Drawing.Point(467, 12)
        Me.dorfmannpicarbeitzuweisen.Name = "dorfmannpicarbeitzuweisen"
        Me.dorfmannpicarbeitzuweisen.Size = New System.Drawing.Size(105, 105)
        Me.dorfmannpicarbeitzuweisen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.dorfmannpicarbeitzuweisen.TabIndex = 59
        Me.dorfmannpicarbeitzuweisen.TabStop = False
        '
        'securetimer
        '
        '
        'mannarbeit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.dorfmannpicarbeitzuweisen)
        Me.Controls.Add(Me.steinmannarbeitweganzahl)
        Me.Controls.Add(Me.goldmannarbeitweganzahl)
        Me.Controls.Add(Me.steinmannarbeitweg)
        Me.Controls.Add(Me.goldmannarbeitweg)
        Me.Controls.Add(Me.steinmannarbeitzuweisen)
        Me.Controls.Add(Me.steinmannarbeitdesc)
        Me.Controls.Add(Me.goldmannarbeitzuweisen)
        Me.Controls.Add(Me.goldmannarbeitdesc)
        Me.Controls.Add(Me.steinmannarbeitanzahl)
        Me.Controls.Add(Me.goldmannarbeitanzahl)
        Me.Controls.Add(Me.goldpicmannarbeit)
        Me.Controls.Add(Me.steinpicmannarbeit)
        Me.Controls.Add(Me.arbeitzuweisenclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "mannarbeit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Männlicher Dorfbewohner - Arbeit Zuweisen"
        Me.TopMost = True
        CType(Me.steinmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goldmannarbeitweganzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.steinmannarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goldmannarbeitanzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goldpicmannarbeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.steinpicmannarbeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dorfmannpicarbeitzuweisen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents arbeitzuweisenclose As System.Windows.Forms.Button
    Friend WithEvents steinmannarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents goldmannarbeitweganzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents steinmannarbeitweg As System.Windows.Forms.Button
    Friend WithEvents goldmannarbeitweg As System.Windows.Forms.Button
    Friend WithEvents steinmannarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents steinmannarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents goldmannarbeitzuweisen As System.Windows.Forms.Button
    Friend WithEvents goldmannarbeitdesc As System.Windows.Forms.Label
    Friend WithEvents steinmannarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents goldmannarbeitanzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents goldpicmannarbeit As System.Windows.Forms.PictureBox
    Friend WithEvents steinpicmannarbeit As System.Windows.Forms.PictureBox
    Friend WithEvents dorfmannpicarbeitzuweisen As System.Windows.Forms.PictureBox
    Friend WithEvents securetimer As System.Windows.Forms.Timer
End Class
