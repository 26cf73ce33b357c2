''' <summary>
''' Captures the primary screen into a bitmap shown in PictureBox1, and saves the displayed image as
''' a BMP file, reporting save errors in a message box.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ScreenBounds As Rectangle = Screen.PrimaryScreen.Bounds
        Dim Graphx As Graphics
        Dim Image As New Bitmap(ScreenBounds.Width, ScreenBounds.Height, Imaging.PixelFormat.Format32bppArgb)
        Graphx = Graphics.FromImage(Image)
        ' Reads from the screen's own origin, which can be nonzero with multiple monitors, into
        ' the bitmap's top-left corner.
        Graphx.CopyFromScreen(ScreenBounds.X, ScreenBounds.Y, 0, 0, ScreenBounds.Size, CopyPixelOperation.SourceCopy)
        Graphx.Dispose()
        ' The old image is disposed only after PictureBox1 holds the new one, so the control never
        ' displays a disposed bitmap.
        Dim Previous = PictureBox1.Image
        PictureBox1.Image = Image
        If Previous IsNot Nothing Then Previous.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim dialog As New SaveFileDialog()
        Try
            dialog.Title = "Save Screenshot"
            dialog.FileName = "Screenshot 001"
            dialog.Filter = "Bitmap |*.bmp"
            If dialog.ShowDialog() = DialogResult.OK Then
                ' Before any capture, Image is Nothing and the resulting exception is shown by the
                ' Catch block.
                PictureBox1.Image.Save(dialog.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, dialog.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label1_Click_1(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
