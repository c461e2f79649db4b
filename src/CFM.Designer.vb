<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CFM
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
        Me.CheeseForMice = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'CheeseForMice
        '
        Me.CheeseForMice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheeseForMice.Location = New System.Drawing.Point(0, 0)
        Me.CheeseForMice.MinimumSize = New System.Drawing.Size(20, 20)
        Me.CheeseForMice.Name = "CheeseForMice"
        Me.CheeseForMice.Size = New System.Drawing.Size(784, 562)
        Me.CheeseForMice.TabIndex = 0
        Me.CheeseForMice.Url = New System.Uri("http://cheese.formice.com", System.UriKind.Absolute)
        '
        'CFM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.CheeseForMice)
        Me.Name = "CFM"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cheese For Mice"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheeseForMice As System.Windows.Forms.WebBrowser
End Class
