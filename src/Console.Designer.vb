<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Console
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
        Me.components = New System.ComponentModel.Container
        Me.logbox = New System.Windows.Forms.TextBox
        Me.commandline = New System.Windows.Forms.TextBox
        Me.cheatactive = New System.Windows.Forms.Label
        Me.commandenter = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'logbox
        '
        Me.logbox.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.logbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.logbox.ForeColor = System.Drawing.Color.Gold
        Me.logbox.Location = New System.Drawing.Point(12, 12)
        Me.logbox.Multiline = True
        Me.logbox.Name = "logbox"
        Me.logbox.ReadOnly = True
        Me.logbox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.logbox.Size = New System.Drawing.Size(370, 426)
        Me.logbox.TabIndex = 0
        '
        'commandline
        '
        Me.commandline.Location = New System.Drawing.Point(12, 444)
        Me.commandline.Name = "commandline"
        Me.commandline.Size = New System.Drawing.Size(310, 20)
        Me.commandline.TabIndex = 1
        '
        'cheatactive
        '
        Me.cheatactive.AutoSize = True
        Me.cheatactive.Location = New System.Drawing.Point(9, 9)
        Me.cheatactive.Name = "cheatactive"
        Me.cheatactive.Size = New System.Drawing.Size(13, 13)
        Me.cheatactive.TabIndex = 2
        Me.cheatactive.Text = "0"
        Me.cheatactive.Visible = False
        '
        'commandenter
        '
        Me.commandenter.Location = New System.Drawing.Point(328, 444)
        Me.commandenter.Name = "commandenter"
        Me.commandenter.Size = New System.Drawing.Size(54, 20)
        Me.commandenter.TabIndex = 3
        Me.commandenter.Text = "Enter"
        Me.commandenter.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'Console
        '
        Me.AcceptButton = Me.commandenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(394, 476)
        Me.Controls.Add(Me.commandenter)
        Me.Controls.Add(Me.cheatactive)
        Me.Controls.Add(Me.commandline)
        Me.Controls.Add(Me.logbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Console"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Console"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents logbox As System.Windows.Forms.TextBox
    Friend WithEvents commandline As System.Windows.Forms.TextBox
    Friend WithEvents cheatactive As System.Windows.Forms.Label
    Friend WithEvents commandenter As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
