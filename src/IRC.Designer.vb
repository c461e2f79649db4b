<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IRC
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
        Me.IRCChat = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'IRCChat
        '
        Me.IRCChat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IRCChat.Location = New System.Drawing.Point(0, 0)
        Me.IRCChat.MinimumSize = New System.Drawing.Size(20, 20)
        Me.IRCChat.Name = "IRCChat"
        Me.IRCChat.Size = New System.Drawing.Size(784, 562)
        Me.IRCChat.TabIndex = 0
        Me.IRCChat.Url = New System.Uri("http://irc.lc/rizon/transformice", System.UriKind.Absolute)
        '
        'IRC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.IRCChat)
        Me.Name = "IRC"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IRC"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IRCChat As System.Windows.Forms.WebBrowser
End Class
