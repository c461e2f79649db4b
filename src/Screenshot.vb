Imports System.Drawing.Imaging
''' <summary>
''' Captures the primary screen as it opens, the same way as the Print Screen hotkey, before this
''' window is shown, and offers the hotkey's save dialog for it.
''' </summary>
Public Class Screenshot
    Private Sub Screenshot_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim bound As Rectangle = Screen.PrimaryScreen.Bounds
        Dim shot As New Bitmap(bound.Width, bound.Height, PixelFormat.Format32bppArgb)
        Dim screenGraph As Graphics = Graphics.FromImage(shot)
        screenGraph.CopyFromScreen(bound.X, bound.Y, 0, 0, bound.Size, CopyPixelOperation.SourceCopy)
        ScreenImage.Image = shot
    End Sub
    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        Dim save As New SaveFileDialog
        save.Title = "Save Amazing Screenie"
        save.FileName = "Transformice+ Screenshot " & Guid.NewGuid.ToString & ".png"
        save.Filter = "PNG (*.png)|*.png|JPEG (*.jpeg)|*.jpeg|BMP (*.bmp)|*.bmp|" & _
                   "All Files (*.*)|*.*"
        If (save.ShowDialog = DialogResult.OK) Then
            ' Written as PNG whatever filter or extension was picked, as the hotkey does.
            ScreenImage.Image.Save(save.FileName, ImageFormat.Png)
        End If
    End Sub
End Class
