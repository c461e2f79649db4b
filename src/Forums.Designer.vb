<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Forums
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Forums))
        Me.FlashContainer = New AxShockwaveFlashObjects.AxShockwaveFlash()
        CType(Me.FlashContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlashContainer
        '
        Me.FlashContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlashContainer.Enabled = True
        Me.FlashContainer.Location = New System.Drawing.Point(0, 0)
        Me.FlashContainer.Name = "FlashContainer"
        Me.FlashContainer.OcxState = CType(resources.GetObject("FlashContainer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.FlashContainer.Size = New System.Drawing.Size(784, 562)
        Me.FlashContainer.TabIndex = 0
        '
        'Forums
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.FlashContainer)
        Me.DoubleBuffered = True
        Me.Name = "Forums"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Forums"
        CType(Me.FlashContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlashContainer As AxShockwaveFlashObjects.AxShockwaveFlash
End Class
