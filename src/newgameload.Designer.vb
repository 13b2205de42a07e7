<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class newgameload
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newgameload))
        Me.loadtimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.waitprogress = New System.Windows.Forms.ProgressBar()
        Me.loadtimer = New System.Windows.Forms.Timer(Me.components)
        Me.loadingdatatext = New System.Windows.Forms.Label()
        Me.loadingprogress = New System.Windows.Forms.ProgressBar()
        Me.waittimer = New System.Windows.Forms.Timer(Me.components)
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'loadtimer2
        '
        '
        'waitprogress
        '
        Me.waitprogress.Location = New System.Drawing.Point(129, 41)
        Me.waitprogress.Name = "waitprogress"
        Me.waitprogress.Size = New System.Drawing.Size(100, 23)
        Me.waitprogress.TabIndex = 7
        Me.waitprogress.Visible = False
        '
        'loadtimer
        '
        '
        'loadingdatatext
        '
        Me.loadingdatatext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.loadingdatatext.AutoSize = True
        Me.loadingdatatext.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadingdatatext.Location = New System.Drawing.Point(129, 80)
        Me.loadingdatatext.Name = "loadingdatatext"
        Me.loadingdatatext.Size = New System.Drawing.Size(190, 20)
        Me.loadingdatatext.TabIndex = 6
        Me.loadingdatatext.Text = "Resourcen werden initialisiert..."
        '
        'loadingprogress
        '
        Me.loadingprogress.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.loadingprogress.Location = New System.Drawing.Point(0, 106)
        Me.loadingprogress.Name = "loadingprogress"
        Me.loadingprogress.Size = New System.Drawing.Size(370, 17)
        Me.loadingprogress.TabIndex = 5
        '
        'waittimer
        '
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(129, 12)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 8
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(111, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'newgameload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(370, 123)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.waitprogress)
        Me.Controls.Add(Me.loadingdatatext)
        Me.Controls.Add(Me.loadingprogress)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "newgameload"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "War Legacy - Neues Spiel Loading"
        Me.TopMost = True
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents loadtimer2 As System.Windows.Forms.Timer
    Friend WithEvents waitprogress As System.Windows.Forms.ProgressBar
    Friend WithEvents loadtimer As System.Windows.Forms.Timer
    Friend WithEvents loadingdatatext As System.Windows.Forms.Label
    Friend WithEvents loadingprogress As System.Windows.Forms.ProgressBar
    Friend WithEvents waittimer As System.Windows.Forms.Timer
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
