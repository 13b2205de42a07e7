<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class handelsfenster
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
    'Das Bearbeiten ist mit dem Windows Form-Designer nicht möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.marktplatz = New System.Windows.Forms.TabPage()
        Me.meinhandel = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.username = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ichbietestk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ichbieteitem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.preisstk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.preisitem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.buy = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TabControl1.SuspendLayout()
        Me.marktplatz.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(922, 706)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 22)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Schließen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.marktplatz)
        Me.TabControl1.Controls.Add(Me.meinhandel)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1018, 700)
        Me.TabControl1.TabIndex = 36
        '
        'marktplatz
        '
        Me.marktplatz.Controls.Add(Me.DataGridView1)
        Me.marktplatz.Location = New System.Drawing.Point(4, 22)
        Me.marktplatz.Name = "marktplatz"
        Me.marktplatz.Padding = New System.Windows.Forms.Padding(3)
        Me.marktplatz.Size = New System.Drawing.Size(1010, 674)
        Me.marktplatz.TabIndex = 0
        Me.marktplatz.Text = "Online Marktplatz"
        Me.marktplatz.UseVisualStyleBackColor = True
        '
        'meinhandel
        '
        Me.meinhandel.Location = New System.Drawing.Point(4, 22)
        Me.meinhandel.Name = "meinhandel"
        Me.meinhandel.Padding = New System.Windows.Forms.Padding(3)
        Me.meinhandel.Size = New System.Drawing.Size(1010, 674)
        Me.meinhandel.TabIndex = 1
        Me.meinhandel.Text = "Mein Handel"
        Me.meinhandel.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.username, Me.ichbietestk, Me.ichbieteitem, Me.preisstk, Me.preisitem, Me.buy})
        Me.DataGridView1.Location = New System.Drawing.Point(8, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(996, 662)
        Me.DataGridView1.TabIndex = 37
        '
        'username
        '
        Me.username.HeaderText = "Username"
        Me.username.Name = "username"
        Me.username.Width = 150
        '
        'ichbietestk
        '
        Me.ichbietestk.HeaderText = "Biete (Stückzahl)"
        Me.ichbietestk.Name = "ichbietestk"
        Me.ichbietestk.Width = 160
        '
        'ichbieteitem
        '
        Me.ichbieteitem.HeaderText = "Biete (Item)"
        Me.ichbieteitem.Name = "ichbieteitem"
        Me.ichbieteitem.Width = 130
        '
        'preisstk
        '
        Me.preisstk.FillWeight = 160.0!
        Me.preisstk.HeaderText = "Preis (Stückzahl)"
        Me.preisstk.Name = "preisstk"
        Me.preisstk.Width = 160
        '
        'preisitem
        '
        Me.preisitem.HeaderText = "Preis (Item)"
        Me.preisitem.Name = "preisitem"
        Me.preisitem.Width = 130
        '
        'buy
        '
        Me.buy.HeaderText = "Kaufen"
        Me.buy.Name = "buy"
        Me.buy.Text = "Kaufen"
        Me.buy.ToolTipText = "Kaufen"
        Me.buy.UseColumnTextForButtonValue = True
        Me.buy.Width = 220
        '
        'handelsfenster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 740)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "handelsfenster"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Handelsfenster - Marktplatz"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.marktplatz.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents marktplatz As System.Windows.Forms.TabPage
    Friend WithEvents meinhandel As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents username As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ichbietestk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ichbieteitem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents preisstk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents preisitem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents buy As System.Windows.Forms.DataGridViewButtonColumn

End Class
