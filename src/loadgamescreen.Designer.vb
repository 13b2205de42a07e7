<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class loadgamescreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(loadgamescreen))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.loadingprogress = New System.Windows.Forms.ProgressBar()
        Me.loadingdatatext = New System.Windows.Forms.Label()
        Me.loadtimer = New System.Windows.Forms.Timer(Me.components)
        Me.loadslot = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(517, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Gespeichertes Spiel wird geladen..."
        '
        'loadingprogress
        '
        Me.loadingprogress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.loadingprogress.Location = New System.Drawing.Point(29, 666)
        Me.loadingprogress.Name = "loadingprogress"
        Me.loadingprogress.Size = New System.Drawing.Size(950, 35)
        Me.loadingprogress.TabIndex = 1
        '
        'loadingdatatext
        '
        Me.loadingdatatext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.loadingdatatext.AutoSize = True
        Me.loadingdatatext.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadingdatatext.Location = New System.Drawing.Point(24, 634)
        Me.loadingdatatext.Name = "loadingdatatext"
        Me.loadingdatatext.Size = New System.Drawing.Size(349, 29)
        Me.loadingdatatext.TabIndex = 2
        Me.loadingdatatext.Text = "Resourcen werden initialisiert..."
        '
        'loadtimer
        '
        '
        'loadslot
        '
        Me.loadslot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.loadslot.Location = New System.Drawing.Point(876, 12)
        Me.loadslot.Name = "loadslot"
        Me.loadslot.Size = New System.Drawing.Size(120, 20)
        Me.loadslot.TabIndex = 4
        Me.loadslot.Visible = False
        '
        'loadgamescreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.ControlBox = False
        Me.Controls.Add(Me.loadslot)
        Me.Controls.Add(Me.loadingdatatext)
        Me.Controls.Add(Me.loadingprogress)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "loadgamescreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy - Spiel Laden"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents loadingprogress As System.Windows.Forms.ProgressBar
    Friend WithEvents loadingdatatext As System.Windows.Forms.Label
    Friend WithEvents loadtimer As System.Windows.Forms.Timer
    Friend WithEvents loadslot As System.Windows.Forms.TextBox
End Class
