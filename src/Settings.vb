''' <summary>
''' Edits the saved settings. Nothing changes until Save, and the values take effect where the
''' main window reads them: each new tab, and the hotkey timers at the next start.
''' </summary>
Public Class Settings
    Private Sub Settings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        HotkeysCheckBox.Checked = My.Settings.HotkeysOnOff
        QualityComboBox.SelectedItem = My.Settings.DefaultQuality
        AlignComboBox.SelectedItem = My.Settings.DefaultAlign
        MenuCheckBox.Checked = My.Settings.FlashMenu
        OtherTextBox.Text = My.Settings.Other
    End Sub
    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        My.Settings.HotkeysOnOff = HotkeysCheckBox.Checked
        My.Settings.DefaultQuality = QualityComboBox.Text
        My.Settings.DefaultAlign = AlignComboBox.Text
        My.Settings.FlashMenu = MenuCheckBox.Checked
        My.Settings.Other = OtherTextBox.Text
        My.Settings.Save()
    End Sub
End Class
