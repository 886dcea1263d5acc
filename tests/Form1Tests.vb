''' <summary>
''' Checks Form1's starting state and the effect of its palette, thumbnail and button handlers. Each
''' test builds its own form inside a Using block. Clicks go either through the Helpers module's
''' protected-method calls or through PerformClick on a form that is shown. Results are read back as
''' ARGB pixel values of the picture boxes.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub StartsWithPictureCursorAndPalette()
        Using form As New Form1()
            Assert.Equal("Ari Coloring Book", form.Text)
            Assert.Equal(New Size(638, 478), form.PicDisplay.Image.Size)
            Assert.NotSame(Cursors.Default, form.PicDisplay.Cursor)
            ' PictureBox28 is the colour preview and starts red, while PictureBox26 shows crimson.
            Assert.Equal(Color.Red.ToArgb(), ArgbAt(form.PictureBox28, 20, 20))
            Assert.Equal(Color.Crimson.ToArgb(), ArgbAt(form.PictureBox26, 20, 20))
        End Using
    End Sub

    <Fact>
    Sub SwatchClickChangesThePreview()
        Using form As New Form1()
            ClickOn(form.PictureBox19)
            Assert.Equal(Color.Blue.ToArgb(), ArgbAt(form.PictureBox28, 20, 20))
        End Using
    End Sub

    <Fact>
    Sub ThumbnailClickReplacesThePicture()
        Using form As New Form1()
            Dim own As Bitmap = Outlined()
            form.PicDisplay.Image = own
            ClickOn(form.PictureBox31)
            Assert.NotSame(own, form.PicDisplay.Image)
            Assert.Equal(New Size(638, 478), form.PicDisplay.Image.Size)
        End Using
    End Sub

    <Fact>
    Sub MirrorAndFlipTurnThePictureAndTwiceRestoreIt()
        Using form As New Form1()
            ' PerformClick raises Click only when the button can be selected, which needs a
            ' visible form.
            form.Show()
            ' 24-bit, as the program's pictures are: libgdiplus leaves a 32-bit ARGB bitmap unturned
            ' once it has been drawn.
            Dim picture As New Bitmap(2, 2, Imaging.PixelFormat.Format24bppRgb)
            picture.SetPixel(0, 0, Color.Red)
            picture.SetPixel(1, 0, Color.Green)
            picture.SetPixel(0, 1, Color.Blue)
            picture.SetPixel(1, 1, Color.Yellow)
            form.PicDisplay.Image = picture
            Dim original As Integer() = Pixels(picture)

            form.Button2.PerformClick()
            ' Pixels are in row-major order: (0,0), (1,0), (0,1), (1,1). Button2 mirrors left to
            ' right, so red, green, blue, yellow becomes green, red, yellow, blue. The button
            ' changes the same bitmap object, and a second click restores it.
            Assert.Equal({Color.Green, Color.Red, Color.Yellow, Color.Blue}.Select(Function(c) c.ToArgb()), Pixels(picture))
            form.Button2.PerformClick()
            Assert.Equal(original, Pixels(picture))

            form.Button3.PerformClick()
            ' Button3 flips top to bottom, so the rows swap and the order becomes blue, yellow,
            ' red, green.
            Assert.Equal({Color.Blue, Color.Yellow, Color.Red, Color.Green}.Select(Function(c) c.ToArgb()), Pixels(picture))
            form.Button3.PerformClick()
            Assert.Equal(original, Pixels(picture))
        End Using
    End Sub

    <Fact>
    Sub Button4ShowsForm2AndAgainTheSameWindow()
        Using form As New Form1()
            form.Show()
            form.Button4.PerformClick()
            ' Single fails unless exactly one Form2 is open.
            Dim shown As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
            Assert.True(shown.Visible)
            form.Button4.PerformClick()
            Assert.Same(shown, Application.OpenForms.OfType(Of Form2)().Single())
            ' The window is closed so that later tests start with no Form2 in OpenForms.
            shown.Close()
        End Using
    End Sub
End Class
