' Drives the program as a user would: its .exe under mono, and Form1 through its own buttons.
Public Class Form1Tests

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SimpleScreenCaptureMini.exe")
        Using program = Process.Start("mono", """" & exe & """")
            Assert.False(program.WaitForExit(8000), "the program ended instead of showing its window")
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub CaptureFillsThePreviewWithTheScreen()
        Using form As New Form1()
            form.Show()
            Click(form, "Button1")
            Dim preview = CType(form.Controls("PictureBox1"), PictureBox)
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, preview.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheCaptureAsBmp()
        Using form As New Form1()
            form.Show()
            Click(form, "Button1")
            Using saved As New Bitmap(Path.Combine(SaveInTestFolder(form), "Screenshot 001.bmp"))
                Assert.Equal(Imaging.ImageFormat.Bmp, saved.RawFormat)
                Assert.Equal(Screen.PrimaryScreen.Bounds.Size, saved.Size)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SaveBeforeCaptureWritesNothingAndShowsAnError()
        Using form As New Form1()
            form.Show()
            Assert.Empty(Directory.GetFiles(SaveInTestFolder(form)))
            Assert.Equal(2, WindowsAccepted)
        End Using
    End Sub

    Private Shared Sub Click(form As Form, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    Private Shared WindowsAccepted As Integer

    ' Clicks Save Screenshot with an emptied test folder as the current directory, accepts the dialog with
    ' the name it offers and then any message box, counting them in WindowsAccepted. The folder is always the
    ' same one, since Mono's dialog opens the last folder saved in.
    Private Shared Function SaveInTestFolder(form As Form) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "SimpleScreenCaptureMini.Tests")).FullName
        For Each file In Directory.GetFiles(folder)
            IO.File.Delete(file)
        Next
        Environment.CurrentDirectory = folder
        WindowsAccepted = 0
        Using accept As New Timer() With {.Interval = 500}
            AddHandler accept.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open IsNot form AndAlso open.Visible AndAlso open.AcceptButton IsNot Nothing Then
                                                WindowsAccepted += 1
                                                open.AcceptButton.PerformClick()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            accept.Start()
            Click(form, "Button2")
        End Using
        Return folder
    End Function
End Class
