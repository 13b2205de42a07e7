<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class intro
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
        Me.introtitel = New System.Windows.Forms.Label()
        Me.introtext = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'introtitel
        '
        Me.introtitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.introtitel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.introtitel.Location = New System.Drawing.Point(12, 40)
        Me.introtitel.Name = "introtitel"
        Me.introtitel.Size = New System.Drawing.Size(376, 30)
        Me.introtitel.TabIndex = 0
        Me.introtitel.Text = "War Legacy"
        '
        'introtext
        '
        Me.introtext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.introtext.Location = New System.Drawing.Point(12, 80)
        Me.introtext.Name = "introtext"
        Me.introtext.Size = New System.Drawing.Size(376, 20)
        Me.introtext.TabIndex = 1
        Me.introtext.Text = "Das Spiel wird gestartet..."
        '
        'intro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.Controls.Add(Me.introtext)
        Me.Controls.Add(Me.introtitel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "intro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents introtitel As System.Windows.Forms.Label
    Friend WithEvents introtext As System.Windows.Forms.Label
End Class
