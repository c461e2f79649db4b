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
        screenGraph.Dispose()
        ScreenImage.Image = shot
    End Sub
    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        Dim save As New SaveFileDialog
        save.Title = "Save Amazing Screenie"
        save.FileName = "Transformice+ Screenshot " & Guid.NewGuid.ToString & ".png"
        save.Filter = "PNG (*.png)|*.png|JPEG (*.jpeg)|*.jpeg|BMP (*.bmp)|*.bmp|" & _
                   "All Files (*.*)|*.*"
        If (save.ShowDialog = DialogResult.OK) Then
            ' As the hotkey does: the extension picks the format, and a failure is shown.
            Dim extension As String = LCase(IO.Path.GetExtension(save.FileName))
            Try
                ScreenImage.Image.Save(save.FileName, If(extension = ".jpeg", ImageFormat.Jpeg, If(extension = ".bmp", ImageFormat.Bmp, ImageFormat.Png)))
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        save.Dispose()
    End Sub
End Class
