<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class loadgame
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.loadslot = New System.Windows.Forms.ComboBox()
        Me.gameload = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(315, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Du möchtest einen Spielstand laden?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wähle dazu einen Speicherslot und klicke dann auf ""Laden""."
        '
        'loadslot
        '
        Me.loadslot.FormattingEnabled = True
        Me.loadslot.Items.AddRange(New Object() {"Speicherslot 1"})
        Me.loadslot.Location = New System.Drawing.Point(12, 72)
        Me.loadslot.Name = "loadslot"
        Me.loadslot.Size = New System.Drawing.Size(229, 21)
        Me.loadslot.TabIndex = 1
        Me.loadslot.Text = "Speicherslot 1"
        '
        'gameload
        '
        Me.gameload.Location = New System.Drawing.Point(247, 70)
        Me.gameload.Name = "gameload"
        Me.gameload.Size = New System.Drawing.Size(75, 23)
        Me.gameload.TabIndex = 2
        Me.gameload.Text = "Laden"
        Me.gameload.UseVisualStyleBackColor = True
        '
        'loadgame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 105)
        Me.Controls.Add(Me.gameload)
        Me.Controls.Add(Me.loadslot)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.TopMost = True
        Me.Name = "loadgame"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy - Spiel Laden"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents loadslot As System.Windows.Forms.ComboBox
    Friend WithEvents gameload As System.Windows.Forms.Button
End Class
