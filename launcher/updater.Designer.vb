<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class updater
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(updater))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.updateweb = New System.Windows.Forms.WebBrowser()
        Me.check1 = New System.Windows.Forms.Label()
        Me.startgame = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.versionscheck = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 263)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(495, 25)
        Me.ProgressBar1.TabIndex = 0
        '
        'updateweb
        '
        Me.updateweb.Location = New System.Drawing.Point(15, 97)
        Me.updateweb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.updateweb.Name = "updateweb"
        Me.updateweb.Size = New System.Drawing.Size(573, 147)
        Me.updateweb.TabIndex = 1
        Me.updateweb.Url = New System.Uri("http://belbevik.com/warlegacy/index.html", System.UriKind.Absolute)
        '
        'check1
        '
        Me.check1.AutoSize = True
        Me.check1.BackColor = System.Drawing.Color.Transparent
        Me.check1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.check1.Location = New System.Drawing.Point(12, 247)
        Me.check1.Name = "check1"
        Me.check1.Size = New System.Drawing.Size(196, 13)
        Me.check1.TabIndex = 2
        Me.check1.Text = "Das Spiel ist auf der aktuellsten Version!"
        '
        'startgame
        '
        Me.startgame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.startgame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.startgame.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.startgame.Location = New System.Drawing.Point(513, 263)
        Me.startgame.Name = "startgame"
        Me.startgame.Size = New System.Drawing.Size(75, 25)
        Me.startgame.TabIndex = 3
        Me.startgame.Text = "Start"
        Me.startgame.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = Global.WarLegacy.My.Resources.Resources.cancel
        Me.PictureBox1.Location = New System.Drawing.Point(580, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(456, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "(c)2012-2013 BelbeVik.com"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(457, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Client Version:"
        '
        'versionscheck
        '
        Me.versionscheck.AutoSize = True
        Me.versionscheck.BackColor = System.Drawing.Color.Transparent
        Me.versionscheck.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.versionscheck.Location = New System.Drawing.Point(537, 7)
        Me.versionscheck.Name = "versionscheck"
        Me.versionscheck.Size = New System.Drawing.Size(31, 13)
        Me.versionscheck.TabIndex = 7
        Me.versionscheck.Text = "1.0.5"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(542, 26)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(54, 34)
        Me.WebBrowser1.TabIndex = 8
        Me.WebBrowser1.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "wl106a.exe"
        Me.SaveFileDialog1.Title = "wl105a.exe"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(22, 269)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 9
        '
        'updater
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.WarLegacy.My.Resources.Resources.warlegacyupdater_
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.versionscheck)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.startgame)
        Me.Controls.Add(Me.check1)
        Me.Controls.Add(Me.updateweb)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "updater"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "updater"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents updateweb As System.Windows.Forms.WebBrowser
    Friend WithEvents check1 As System.Windows.Forms.Label
    Friend WithEvents startgame As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents versionscheck As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
