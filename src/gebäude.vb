' Partial Windows Forms window declaring its child controls and three reference fields, one of
' them typed as this same form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class gebäude
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events, and assigning a
    ''' new control to such a field moves those handlers over to it.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents forschungbau As System.Windows.Forms.Button
    Friend WithEvents forschunganzahl As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents unibau As System.Windows.Forms.Button
    Friend WithEvents unianzahl As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value outside Minimum and Maximum, which are 0 and 100 by default, throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents unistatus As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' These are declared without WithEvents, so no Handles clause can bind to them, and each is
    ''' Nothing until assigned.
    ''' </summary>
    Friend main As main
    Friend f As savegame
    Friend loadgamescreen As gebäude
End Class
