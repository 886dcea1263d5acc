Imports System.Drawing.Imaging

Public Class FloodFillTests

    ''' <summary>
    ''' Colours are kept as ARGB integers, so assertions compare pixel values alone and not the
    ''' names that Color equality also weighs.
    ''' </summary>
    Private Shared ReadOnly White As Integer = Color.White.ToArgb()
    Private Shared ReadOnly Black As Integer = Color.Black.ToArgb()
    Private Shared ReadOnly Blue As Integer = Color.Blue.ToArgb()

    <Fact>
    Sub ClickInsideTheOutlineFillsItWithTheChosenColour()
        Using form As New Form1()
            Dim own As Bitmap = Outlined()
            form.PicDisplay.Image = own
            ' PictureBox19 is the blue swatch; clicking it makes blue the colour the next fill
            ' uses.
            ClickOn(form.PictureBox19)
            MouseDownAt(form.PicDisplay, 15, 15)

            ' The fill puts a new 24-bit bitmap into the box rather than painting the caller's
            ' bitmap.
            Assert.NotSame(own, form.PicDisplay.Image)
            Assert.Equal(PixelFormat.Format24bppRgb, form.PicDisplay.Image.PixelFormat)
            ' The interior corners (11,11) and (19,19) turn blue, while the black outline and the
            ' white outside stay as they were, so the fill stopped at the outline.
            Assert.Equal(Blue, ArgbAt(form.PicDisplay, 11, 11))
            Assert.Equal(Blue, ArgbAt(form.PicDisplay, 19, 19))
            Assert.Equal(Black, ArgbAt(form.PicDisplay, 10, 15))
            Assert.Equal(Black, ArgbAt(form.PicDisplay, 20, 20))
            Assert.Equal(White, ArgbAt(form.PicDisplay, 0, 0))
            Assert.Equal(White, ArgbAt(form.PicDisplay, 25, 15))
        End Using
    End Sub

    <Fact>
    Sub AFillReleasesTheBitmapsAndTheBrushItMade()
        Using form As New Form1()
            form.PicDisplay.Image = Outlined()
            ' This counts every bitmap and brush that Gdi32 is tracking, including the stock ones.
            ' Getting the same count after the fill means each bitmap and brush the fill created
            ' or selected was deleted again.
            Dim held As Integer = Gdi32.bitmaps.Count + Gdi32.brushes.Count
            MouseDownAt(form.PicDisplay, 15, 15)

            Assert.Equal(held, Gdi32.bitmaps.Count + Gdi32.brushes.Count)
        End Using
    End Sub

    <Fact>
    Sub ClickOnTheOutlineRecoloursTheWholeLineOnly()
        Using form As New Form1()
            form.PicDisplay.Image = Outlined()
            ' With no swatch clicked the default red is used. Clicking the black pixel (10,10)
            ' repaints every black pixel 4-connected to it, which is the whole square outline, and
            ' no white pixel.
            MouseDownAt(form.PicDisplay, 10, 10)

            Dim red As Integer = Color.Red.ToArgb()
            Assert.Equal(red, ArgbAt(form.PicDisplay, 20, 20))
            Assert.Equal(red, ArgbAt(form.PicDisplay, 15, 10))
            Assert.Equal(red, ArgbAt(form.PicDisplay, 20, 15))
            Assert.Equal(White, ArgbAt(form.PicDisplay, 15, 15))
            Assert.Equal(White, ArgbAt(form.PicDisplay, 5, 5))
        End Using
    End Sub

    <Fact>
    Sub APixelAShadeOffStaysUnfilled()
        Using form As New Form1()
            Dim picture As Bitmap = Outlined()
            ' This colour is one red step off white. The fill matches only the exact colour, so
            ' (15,15) blocks the fill, and the fill reaches (16,15) by going around it.
            Dim shade As Color = Color.FromArgb(254, 255, 255)
            picture.SetPixel(15, 15, shade)
            form.PicDisplay.Image = picture
            ClickOn(form.PictureBox19)
            MouseDownAt(form.PicDisplay, 12, 12)

            Assert.Equal(shade.ToArgb(), ArgbAt(form.PicDisplay, 15, 15))
            Assert.Equal(Blue, ArgbAt(form.PicDisplay, 16, 15))
        End Using
    End Sub

    <Fact>
    Sub AreaAlreadyInTheFillColourIsLeftAsItWas()
        Using form As New Form1()
            Dim picture As Bitmap = Outlined()
            ' The click lands on a pixel that already has the brush colour, so ExtFloodFill
            ' returns before painting anything. Every pixel, including the rest of the white
            ' interior, stays unchanged.
            picture.SetPixel(15, 15, Color.Blue)
            form.PicDisplay.Image = picture
            Dim before As Integer() = Pixels(picture)
            ClickOn(form.PictureBox19)
            MouseDownAt(form.PicDisplay, 15, 15)

            Assert.Equal(before, Pixels(form.PicDisplay.Image))
        End Using
    End Sub

    <Fact>
    Sub ClickOutsideThePictureChangesNothing()
        Using form As New Form1()
            Dim picture As Bitmap = Outlined()
            form.PicDisplay.Image = picture
            Dim before As Integer() = Pixels(picture)
            ' x = 100 lies beyond the 40-pixel width, so GetPixel answers CLR_INVALID and no fill
            ' happens.
            MouseDownAt(form.PicDisplay, 100, 15)

            Assert.Equal(before, Pixels(form.PicDisplay.Image))
        End Using
    End Sub

    <Fact>
    Sub NothingIsLeftAlone()
        Using form As New Form1()
            Dim picture As Bitmap = Nothing
            ' With no picture, the call must not throw, and the variable must still be Nothing
            ' afterwards.
            form.FloodFill(picture, Color.Blue, New Point(1, 1))
            Assert.Null(picture)
        End Using
    End Sub
End Class
