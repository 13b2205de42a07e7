<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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
        Me.abouttitel = New System.Windows.Forms.Label()
        Me.aboutversion = New System.Windows.Forms.Label()
        Me.aboutclose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'abouttitel
        '
        Me.abouttitel.AutoSize = True
        Me.abouttitel.Location = New System.Drawing.Point(12, 15)
        Me.abouttitel.Name = "abouttitel"
        Me.abouttitel.Size = New System.Drawing.Size(100, 13)
        Me.abouttitel.TabIndex = 0
        '
        'aboutversion
        '
        Me.aboutversion.AutoSize = True
        Me.aboutversion.Location = New System.Drawing.Point(12, 40)
        Me.aboutversion.Name = "aboutversion"
        Me.aboutversion.Size = New System.Drawing.Size(100, 13)
        Me.aboutversion.TabIndex = 1
        '
        'aboutclose
        '
        Me.aboutclose.Location = New System.Drawing.Point(197, 75)
        Me.aboutclose.Name = "aboutclose"
        Me.aboutclose.Size = New System.Drawing.Size(75, 23)
        Me.aboutclose.TabIndex = 2
        Me.aboutclose.Text = "Schließen"
        Me.aboutclose.UseVisualStyleBackColor = True
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 110)
        Me.Controls.Add(Me.aboutclose)
        Me.Controls.Add(Me.aboutversion)
        Me.Controls.Add(Me.abouttitel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "about"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy - About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents abouttitel As System.Windows.Forms.Label
    Friend WithEvents aboutversion As System.Windows.Forms.Label
    Friend WithEvents aboutclose As System.Windows.Forms.Button
End Class
