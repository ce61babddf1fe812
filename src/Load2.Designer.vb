<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Load2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox9 holds the known-bad MD5 hashes, uppercase hex, that the scans look for; its Text
    ''' is set here so that every new Load2, on any thread, has the list at once.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(12, 12)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(260, 100)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.Text = "44D88612FEA8A8F36DE82E1278ABB02F"
        '
        'Load2
        '
        Me.ClientSize = New System.Drawing.Size(284, 124)
        Me.Controls.Add(Me.TextBox9)
        Me.Name = "Load2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
End Class
