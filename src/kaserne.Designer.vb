<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kaserne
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
        Me.einfacherfrontkämpferanzahl = New System.Windows.Forms.Label()
        Me.kaserneclose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Einfache Frontkämpfer:"
        '
        'einfacherfrontkämpferanzahl
        '
        Me.einfacherfrontkämpferanzahl.AutoSize = True
        Me.einfacherfrontkämpferanzahl.Location = New System.Drawing.Point(150, 20)
        Me.einfacherfrontkämpferanzahl.Name = "einfacherfrontkämpferanzahl"
        Me.einfacherfrontkämpferanzahl.Size = New System.Drawing.Size(13, 13)
        Me.einfacherfrontkämpferanzahl.TabIndex = 1
        Me.einfacherfrontkämpferanzahl.Text = "0"
        '
        'kaserneclose
        '
        Me.kaserneclose.Location = New System.Drawing.Point(197, 65)
        Me.kaserneclose.Name = "kaserneclose"
        Me.kaserneclose.Size = New System.Drawing.Size(75, 23)
        Me.kaserneclose.TabIndex = 2
        Me.kaserneclose.Text = "Schließen"
        Me.kaserneclose.UseVisualStyleBackColor = True
        '
        'kaserne
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 100)
        Me.Controls.Add(Me.kaserneclose)
        Me.Controls.Add(Me.einfacherfrontkämpferanzahl)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "kaserne"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy - Kaserne"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents einfacherfrontkämpferanzahl As System.Windows.Forms.Label
    Friend WithEvents kaserneclose As System.Windows.Forms.Button
End Class
