<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class savegame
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
		Me.saveslot = New System.Windows.Forms.ComboBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.gamesave = New System.Windows.Forms.Button()
		Me.savename = New System.Windows.Forms.TextBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'saveslot
		'
		Me.saveslot.FormattingEnabled = True
		Me.saveslot.Items.AddRange(New Object() {"Speicherslot 1"})
		Me.saveslot.Location = New System.Drawing.Point(120, 72)
		Me.saveslot.Name = "saveslot"
		Me.saveslot.Size = New System.Drawing.Size(121, 21)
		Me.saveslot.TabIndex = 0
		Me.saveslot.Text = "Speicherslot 1"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(12, 9)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(315, 26)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Du möchtest deinen Spielestand speichern?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wähle dazu einen Speicherslot und klicke dann auf ""Speichern""."
		'
		'gamesave
		'
		Me.gamesave.Location = New System.Drawing.Point(247, 70)
		Me.gamesave.Name = "gamesave"
		Me.gamesave.Size = New System.Drawing.Size(75, 23)
		Me.gamesave.TabIndex = 2
		Me.gamesave.Text = "Speichern"
		Me.gamesave.UseVisualStyleBackColor = True
		'
		'savename
		'
		Me.savename.Location = New System.Drawing.Point(12, 73)
		Me.savename.Name = "savename"
		Me.savename.Size = New System.Drawing.Size(102, 20)
		Me.savename.TabIndex = 3
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(9, 57)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(78, 13)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "Speichername:"
		'
		'savegame
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(334, 105)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.savename)
		Me.Controls.Add(Me.gamesave)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.saveslot)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "savegame"
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "War Legacy - Spiel Speichern"
		Me.TopMost = True
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents saveslot As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gamesave As System.Windows.Forms.Button
    Friend WithEvents savename As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
