<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mousehole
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
        Me.Yes = New System.Windows.Forms.PictureBox()
        Me.ContinueJourney = New System.Windows.Forms.PictureBox()
        CType(Me.Yes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContinueJourney, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Yes
        '
        Me.Yes.BackColor = System.Drawing.Color.Transparent
        Me.Yes.BackgroundImage = My.Resources.Resources.Yes
        Me.Yes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Yes.Location = New System.Drawing.Point(39, 229)
        Me.Yes.Name = "Yes"
        Me.Yes.Size = New System.Drawing.Size(75, 26)
        Me.Yes.TabIndex = 0
        Me.Yes.TabStop = False
        '
        'ContinueJourney
        '
        Me.ContinueJourney.BackColor = System.Drawing.Color.Transparent
        Me.ContinueJourney.BackgroundImage = My.Resources.Resources.ContinueJourney
        Me.ContinueJourney.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContinueJourney.Location = New System.Drawing.Point(123, 229)
        Me.ContinueJourney.Name = "ContinueJourney"
        Me.ContinueJourney.Size = New System.Drawing.Size(175, 26)
        Me.ContinueJourney.TabIndex = 1
        Me.ContinueJourney.TabStop = False
        '
        'Mousehole
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Mousehole
        Me.ClientSize = New System.Drawing.Size(499, 268)
        Me.Controls.Add(Me.ContinueJourney)
        Me.Controls.Add(Me.Yes)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Mousehole"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mousehole"
        Me.TopMost = True
        CType(Me.Yes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContinueJourney, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Yes As System.Windows.Forms.PictureBox
    Friend WithEvents ContinueJourney As System.Windows.Forms.PictureBox
End Class
