<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Me.HotkeysCheckBox = New System.Windows.Forms.CheckBox()
        Me.QualityLabel = New System.Windows.Forms.Label()
        Me.QualityComboBox = New System.Windows.Forms.ComboBox()
        Me.AlignLabel = New System.Windows.Forms.Label()
        Me.AlignComboBox = New System.Windows.Forms.ComboBox()
        Me.MenuCheckBox = New System.Windows.Forms.CheckBox()
        Me.OtherLabel = New System.Windows.Forms.Label()
        Me.OtherTextBox = New System.Windows.Forms.TextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'HotkeysCheckBox
        '
        Me.HotkeysCheckBox.AutoSize = True
        Me.HotkeysCheckBox.Location = New System.Drawing.Point(12, 12)
        Me.HotkeysCheckBox.Name = "HotkeysCheckBox"
        Me.HotkeysCheckBox.Size = New System.Drawing.Size(64, 17)
        Me.HotkeysCheckBox.TabIndex = 0
        Me.HotkeysCheckBox.Text = "Hotkeys"
        Me.HotkeysCheckBox.UseVisualStyleBackColor = True
        '
        'QualityLabel
        '
        Me.QualityLabel.AutoSize = True
        Me.QualityLabel.Location = New System.Drawing.Point(12, 42)
        Me.QualityLabel.Name = "QualityLabel"
        Me.QualityLabel.Size = New System.Drawing.Size(79, 13)
        Me.QualityLabel.TabIndex = 1
        Me.QualityLabel.Text = "Default Quality"
        '
        'QualityComboBox
        '
        Me.QualityComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QualityComboBox.FormattingEnabled = True
        Me.QualityComboBox.Items.AddRange(New Object() {"AutoLow", "Low", "Medium", "AutoHigh", "High", "Best"})
        Me.QualityComboBox.Location = New System.Drawing.Point(120, 39)
        Me.QualityComboBox.Name = "QualityComboBox"
        Me.QualityComboBox.Size = New System.Drawing.Size(152, 21)
        Me.QualityComboBox.TabIndex = 2
        '
        'AlignLabel
        '
        Me.AlignLabel.AutoSize = True
        Me.AlignLabel.Location = New System.Drawing.Point(12, 69)
        Me.AlignLabel.Name = "AlignLabel"
        Me.AlignLabel.Size = New System.Drawing.Size(70, 13)
        Me.AlignLabel.TabIndex = 3
        Me.AlignLabel.Text = "Default Align"
        '
        'AlignComboBox
        '
        Me.AlignComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AlignComboBox.FormattingEnabled = True
        Me.AlignComboBox.Items.AddRange(New Object() {"TL", "T", "TR", "L", "M", "R", "BL", "B", "BR"})
        Me.AlignComboBox.Location = New System.Drawing.Point(120, 66)
        Me.AlignComboBox.Name = "AlignComboBox"
        Me.AlignComboBox.Size = New System.Drawing.Size(152, 21)
        Me.AlignComboBox.TabIndex = 4
        '
        'MenuCheckBox
        '
        Me.MenuCheckBox.AutoSize = True
        Me.MenuCheckBox.Location = New System.Drawing.Point(12, 96)
        Me.MenuCheckBox.Name = "MenuCheckBox"
        Me.MenuCheckBox.Size = New System.Drawing.Size(141, 17)
        Me.MenuCheckBox.TabIndex = 5
        Me.MenuCheckBox.Text = "Flash Right Click Menu"
        Me.MenuCheckBox.UseVisualStyleBackColor = True
        '
        'OtherLabel
        '
        Me.OtherLabel.AutoSize = True
        Me.OtherLabel.Location = New System.Drawing.Point(12, 125)
        Me.OtherLabel.Name = "OtherLabel"
        Me.OtherLabel.Size = New System.Drawing.Size(102, 13)
        Me.OtherLabel.TabIndex = 6
        Me.OtherLabel.Text = "Other Tab SWF Link"
        '
        'OtherTextBox
        '
        Me.OtherTextBox.Location = New System.Drawing.Point(12, 141)
        Me.OtherTextBox.Name = "OtherTextBox"
        Me.OtherTextBox.Size = New System.Drawing.Size(260, 20)
        Me.OtherTextBox.TabIndex = 7
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(197, 172)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 8
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 207)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.OtherTextBox)
        Me.Controls.Add(Me.OtherLabel)
        Me.Controls.Add(Me.MenuCheckBox)
        Me.Controls.Add(Me.AlignComboBox)
        Me.Controls.Add(Me.AlignLabel)
        Me.Controls.Add(Me.QualityComboBox)
        Me.Controls.Add(Me.QualityLabel)
        Me.Controls.Add(Me.HotkeysCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Settings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HotkeysCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QualityLabel As System.Windows.Forms.Label
    Friend WithEvents QualityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AlignLabel As System.Windows.Forms.Label
    Friend WithEvents AlignComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MenuCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OtherLabel As System.Windows.Forms.Label
    Friend WithEvents OtherTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
End Class
