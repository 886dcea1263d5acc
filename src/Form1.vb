' Runs a paint-bucket picture editor. A picture is loaded into PicDisplay from disk or from
' embedded resources, and a mouse press on it floods the touched region with the color held in
' m_FillColor. Many click handlers do nothing but set m_FillColor, and the PictureBox swatch
' handlers also show a resource image in PictureBox28. FloodFill copies the picture into a 24-bit
' GDI section, fills it there with ExtFloodFill, and returns a new Bitmap through its ByRef
' parameter, which replaces PicDisplay.Image. m_FileName links Open, Save and both Save As paths:
' each save writes to it, and Open and Save As update it together with the window title.
Imports System.Runtime.InteropServices

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Cursor(Type, String) loads the cursor from a resource embedded in the assembly under
        ' Form1's namespace, so the file must stay embedded under that exact name or the
        ' constructor throws.
        PicDisplay.Cursor = New Cursor(Me.GetType(), "fill.cur")
    End Sub

    Private Sub mnuFile_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loads the chosen file into PicDisplay and records its path in m_FileName for later saves.
    ''' Multiselect is on, but only FileName, the first selection, is read.
    ''' </summary>
    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fsStream As System.IO.FileStream
        Dim fdOpen As New OpenFileDialog

        ' Get regular Open filename
        fdOpen.Multiselect = True
        ' Each filter is a description|pattern pair, and the first entry joins every supported
        ' pattern so that all formats are listed at once.
        fdOpen.Filter = "Supported Image Formats|" & _
            "*.bmp;*.jpg;*.gif;*.tif;*.tiff;*.png;*.wmf|" & _
            "Bitmap (*.bmp)|*.bmp|JPEG image (*.jpg)|*.jpg|" & _
            "Gif image (*.gif)|*.gif|Tif image (*.tif;*.tiff)|*.tif;*.tiff|" & _
            "PNG image (*.png)|*.png|Windows metafile (*.wmf)|*.wmf"

        ' Cancel leaves the picture, the path and the title unchanged.
        If fdOpen.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' Forces an immediate repaint of the form after the dialog closes and before the file is
        ' read.
        Me.Refresh()

        ' Save the name of the file
        m_FileName = fdOpen.FileName

        ' now set the stream from the file
        Me.PicDisplay.Visible = True
        ' The file is opened read-only, FromStream decodes it into the PictureBox, and the stream
        ' is closed straight after.
        fsStream = New System.IO.FileStream(m_FileName, IO.FileMode.Open, IO.FileAccess.Read)
        Me.PicDisplay.Image = System.Drawing.Image.FromStream(fsStream)
        fsStream.Close()

        ' change the window title
        Me.Text = System.IO.Path.GetFileName(m_FileName)
    End Sub

    ''' <summary>
    ''' Writes the current picture over m_FileName and picks the encoder from the path's extension,
    ''' lowered by LCase, so ".JPG" matches ".jpg" and uses JPEG. An extension outside the six
    ''' listed matches no branch, so after the old file is removed nothing is written. Before any
    ''' Open or Save As, m_FileName is empty: File.Exists is false and no branch matches.
    ''' </summary>
    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strExt As String

        ' Delete the existing file
        If IO.File.Exists(m_FileName) Then
            ' Kill is the Visual Basic runtime call that deletes a file, and it runs before Save
            ' so the encoder writes to a path with no earlier file.
            Kill(m_FileName)
        End If

        strExt = LCase(System.IO.Path.GetExtension(m_FileName))
        If strExt = ".bmp" Then
            Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Bmp)
        ElseIf strExt = ".jpg" Then
            Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
        ElseIf strExt = ".gif" Then
            Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Gif)
        ElseIf strExt = ".tif" Or strExt = ".tiff" Then
            Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Tiff)
        ElseIf strExt = ".png" Then
            Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Png)
        ElseIf strExt = ".wmf" Then
            Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Wmf)
        End If
    End Sub

    ''' <summary>
    ''' Asks for a target path with the filter for the current extension preselected, then saves
    ''' there and adopts the path as m_FileName so later Save calls go to it.
    ''' </summary>
    Private Sub mnuFileSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strExt As String
        Dim fdSave As New SaveFileDialog

        ' The order of the entries fixes the 1-based FilterIndex values used below: Bitmap 1, JPEG
        ' 2, GIF 3, TIFF 4, PNG 5, WMF 6. Reordering this string means renumbering the index
        ' tables and Select Case blocks here and in Button1_Click_1.
        fdSave.Filter = "Bitmap (*.bmp)|*.bmp|JPEG image (*.jpg)|*.jpg|Gif image (*.gif)|*.gif|Tif image (*.tif;*.tiff)|*.tif;*.tiff|PNG image (*.png)|*.png|Windows metafile (*.wmf)|*.wmf"
        ' The dialog itself asks before replacing an existing file, so the Kill below runs only
        ' after the user has accepted the overwrite.
        fdSave.OverwritePrompt = True
        ' Only the base name is prefilled. For cat.png the box shows "cat", and the table below
        ' sets FilterIndex 5, the PNG filter.
        fdSave.FileName = System.IO.Path.GetFileNameWithoutExtension(m_FileName)

        strExt = LCase(System.IO.Path.GetExtension(m_FileName))
        If strExt = ".bmp" Then
            fdSave.FilterIndex = 1
        ElseIf strExt = ".jpg" Then
            fdSave.FilterIndex = 2
        ElseIf strExt = ".gif" Then
            fdSave.FilterIndex = 3
        ElseIf strExt = ".tif" Or strExt = ".tiff" Then
            fdSave.FilterIndex = 4
        ElseIf strExt = ".png" Then
            fdSave.FilterIndex = 5
        ElseIf strExt = ".wmf" Then
            fdSave.FilterIndex = 6
        End If

        ' Cancel returns before any file is deleted or m_FileName is changed.
        If fdSave.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' Delete the existing file
        If IO.File.Exists(fdSave.FileName) Then
            Kill(fdSave.FileName)
        End If

        ' The chosen path becomes m_FileName before the save, so later Save calls and the title
        ' use it.
        m_FileName = fdSave.FileName
        ' The encoder follows the filter selected when the dialog closed, not the typed extension.
        ' Choosing PNG and typing a.jpg writes PNG data to a.jpg.
        Select Case fdSave.FilterIndex
            Case 1
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Bmp)
            Case 2
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            Case 3
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Gif)
            Case 4
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Tiff)
            Case 5
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Png)
            Case 6
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Wmf)
        End Select
        Me.Text = System.IO.Path.GetFileName(m_FileName)
    End Sub

    ' end the application
    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the clicked MenuItem's native handle as an Integer. m_FillColor is not changed here.
    ''' </summary>
    Private Sub FillColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mnuItem As System.Windows.Forms.MenuItem
        Dim iIndex As IntPtr
        Dim iColor As Integer

        mnuItem = CType(sender, System.Windows.Forms.MenuItem)
        iIndex = mnuItem.Handle
        iColor = iIndex.ToInt32
    End Sub

    ''' <summary>
    ''' Reads the fill color as a packed ARGB Integer; the default red gives &amp;HFFFF0000.
    ''' </summary>
    Private Sub mnuFillColor_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim iCol As Integer

        iCol = Me.m_FillColor.ToArgb
    End Sub

    ' Implements the mouse down user control event
    Private Sub PicDisplay_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicDisplay.MouseDown
        ' Any mouse button starts a fill. The point comes in PicDisplay's client coordinates and
        ' is used unchanged as a bitmap pixel, so a click lands on the intended pixel only when
        ' the image is drawn unscaled from the box's top-left corner. Passing the Image property
        ' ByRef makes Visual Basic write the returned Bitmap back into PicDisplay.Image after the
        ' call, and that is how the filled picture appears.
        FloodFill(Me.PicDisplay.Image, m_FillColor, New Point(e.X, e.Y))
    End Sub

    ''' <summary>
    ''' Replaces mbmp with a filled copy. The picture is drawn into a 24-bit DIB section,
    ''' ExtFloodFill paints from Pt with a solid brush of col, and Image.FromHbitmap turns the
    ''' section back into a Bitmap assigned to mbmp. The fill covers the region connected to Pt
    ''' whose pixels exactly match Pt's color, so neighbouring pixels of a near but different color
    ''' stop it.
    ''' </summary>
    Public Sub FloodFill(ByRef mbmp As Bitmap, ByVal col As System.Drawing.Color, _
        ByVal Pt As Point)
        ' Handles for the two screen-compatible memory DCs (lonhBDC holds the source for BitBlt,
        ' lonhNewbmpDC holds the DIB section where drawing happens), the source and section
        ' bitmaps, the brush, the objects each SelectObject displaced, and the section's bit
        ' pointer.
        Dim lonhBDC, lonhNewbmpDC, lonDIBSectionData, lonhNewbmpDCOldBrush, _
             lonhNewbmp, lonhNewbmpDCOldbmp, lonhBDCbmp, _
             lonhBDCOldbmp, lonhNewbmpDCBrush As IntPtr

        ' A Nothing picture returns before any GDI object is created, so there is nothing to free
        ' and the caller's image is untouched.
        If mbmp Is Nothing Then Exit Sub

        'InM 2, Tendra 2 kantora ena for to kentrico knadro, klp
        lonhBDC = CreateCompatibleDC(System.IntPtr.Zero)

        'Kai ena gia to ohaneon me tis allages mas
        lonhNewbmpDC = CreateCompatibleDC(System.IntPtr.Zero)

        ' Header for an uncompressed, single-plane, 24-bit DIB the same size as the picture.
        ' biCompression and biSizeImage stay zero, which GDI accepts for uncompressed data, and a
        ' positive biHeight makes the rows bottom-up. Each row is padded to a multiple of 4 bytes:
        ' width 101 needs 303 bytes and is stored in 304.
        Dim BI As BITMAPINFOHEADER
        BI.biBitCount = 24
        BI.biHeight = mbmp.Height
        ' Marshal.SizeOf gives 40 for this sequential layout (nine 4-byte and two 2-byte fields),
        ' which is the header size GDI expects.
        BI.biSize = Marshal.SizeOf(BI)
        BI.biWidth = mbmp.Width
        BI.biPlanes = 1
        ' GetHbitmap creates a separate GDI bitmap from the GDI+ image. It is selected into
        ' lonhBDC here and freed later, when the restoring SelectObject hands it back.
        lonhBDCbmp = mbmp.GetHbitmap
        lonhBDCOldbmp = SelectObject(lonhBDC, lonhBDCbmp)

        ' In the Win32 call the fourth argument receives the pointer to the section's pixel
        ' memory. Usage 0 is DIB_RGB_COLORS, and the last two zeros ask for system-allocated
        ' memory rather than a file mapping.
        lonhNewbmp = CreateDIBSection(lonhNewbmpDC, BI, 0, lonDIBSectionData, 0, 0)
        lonhNewbmpDCOldbmp = SelectObject(lonhNewbmpDC, lonhNewbmp)
        ' Copies the whole picture into the section with SRCCOPY and converts it to 24 bits on the
        ' way, so any alpha channel is gone before the fill.
        BitBlt(lonhNewbmpDC, 0, 0, mbmp.Width, mbmp.Height, lonhBDC, 0, 0, SRCCOPY)
        ' GdiFlush makes GDI finish any batched drawing before the following calls read pixels
        ' through the DC.
        GdiFlush()

        ' ToOle packs col as a COLORREF of the form 0x00BBGGRR and drops alpha. Color.Red becomes
        ' 255 (&H0000FF) and Color.Blue becomes &HFF0000.
        lonhNewbmpDCBrush = CreateSolidBrush(System.Drawing.ColorTranslator.ToOle(col))
        lonhNewbmpDCOldBrush = SelectObject(lonhNewbmpDC, lonhNewbmpDCBrush)
        ' Fill type 1 is FLOODFILLSURFACE: starting at Pt, GDI paints with the selected brush
        ' every connected pixel equal to the given color, which here is the color already at Pt,
        ' read by GetPixel. A Pt outside the bitmap makes both calls fail, and the copy comes back
        ' unchanged.
        ExtFloodFill(lonhNewbmpDC, Pt.X, Pt.Y, GetPixel(lonhNewbmpDC, Pt.X, Pt.Y), 1)

        ' FromHbitmap has to run before the section handle is deleted below, because it reads the
        ' section through that handle. The result goes to mbmp and, by the ByRef copy-back, to the
        ' caller.
        mbmp = Image.FromHbitmap(lonhNewbmp)

        'Clear up allagments
        DeleteObject(lonhNewbmpDCBrush)
        ' SelectObject returns the object it replaces. Putting a DC's original brush or bitmap
        ' back and passing the result to DeleteObject therefore frees what had been selected in:
        ' the fill brush, the DIB section and the bitmap from GetHbitmap.
        DeleteObject(SelectObject(lonhNewbmpDC, lonhNewbmpDCOldBrush))
        DeleteObject(SelectObject(lonhNewbmpDC, lonhNewbmpDCOldbmp))
        DeleteObject(SelectObject(lonhBDC, lonhBDCOldbmp))
        DeleteObject(lonhNewbmpDCOldBrush)
        DeleteObject(lonDIBSectionData)
        DeleteObject(lonhNewbmpDCOldbmp)
        DeleteObject(lonhBDCOldbmp)
        DeleteObject(lonhNewbmp)
        ' The memory DCs are deleted only after their original objects have been put back.
        DeleteDC(lonhNewbmpDC)
        DeleteDC(lonhBDC)

        lonhBDCbmp = IntPtr.Zero
        lonhNewbmpDCOldBrush = IntPtr.Zero
        lonDIBSectionData = IntPtr.Zero
        lonhNewbmpDCOldbmp = IntPtr.Zero
        lonhBDCOldbmp = IntPtr.Zero
        lonhNewbmp = IntPtr.Zero
        lonhNewbmpDC = IntPtr.Zero
        lonhBDC = IntPtr.Zero
        BI = Nothing
    End Sub

#Region "Global variables"
    ''' <summary>
    ''' Color the next fill paints with. It is red until a swatch, a button or the color dialog
    ''' changes it, and only its RGB part reaches GDI.
    ''' </summary>
    Private m_FillColor As System.Drawing.Color = System.Drawing.Color.Red
    ''' <summary>
    ''' Path shared by Open, Save and both Save As handlers. It stays empty until Open or Save As
    ''' sets it and is not changed when a resource picture is loaded.
    ''' </summary>
    Private m_FileName As String = ""
#End Region

#Region "APIs and Constants"
    ' Declare constants
    Private Const SRCCOPY As Integer = &HCC0020

    ' Declare structures
    <StructLayout(LayoutKind.Sequential)> _
    Friend Structure BITMAPINFOHEADER
        ''' <summary>
        ''' The fields follow the Win32 BITMAPINFOHEADER order and widths, and sequential layout
        ''' keeps that order when marshaled. Adding, removing or retyping a field changes what
        ''' CreateDIBSection reads.
        ''' </summary>
        Public biSize As Integer
        Public biWidth As Integer
        Public biHeight As Integer
        Public biPlanes As Short
        ''' <summary>
        ''' Bits per pixel. FloodFill sets 24, which is three bytes per pixel stored in blue, green,
        ''' red order.
        ''' </summary>
        Public biBitCount As Short
        Public biCompression As Integer
        Public biSizeImage As Integer
        Public biXPelsPerMeter As Integer
        Public biYPelsPerMeter As Integer
        Public biClrUsed As Integer
        Public biClrImportant As Integer
    End Structure
#End Region
    Private Sub mnuFillColorRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Sets blue on every call, so each run overrides whatever color was picked before.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        Me.m_FillColor = Color.Blue
    End Sub

    ''' <summary>
    ''' These Button handlers each store one fixed color. The color takes effect at the next
    ''' FloodFill, not on any pixels already painted.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Black
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.White
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Gray
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Silver
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Red
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Brown
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The ShowDialog result is not checked. On Cancel, ColorDialog1.Color keeps its earlier value,
    ''' so the fill color becomes the last color chosen in that dialog, or black if none was chosen.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ColorDialog1.ShowDialog()
        Me.m_FillColor = Me.ColorDialog1.Color
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Teal
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Blue
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Violet
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Pink
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.OrangeRed
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Orange
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Olive
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Yellow
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Green
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Lime
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Aqua
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.DarkBlue
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Purple
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Fuchsia
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.DarkGreen
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Wheat
    End Sub

    ''' <summary>
    ''' Same as Button21_Click: the dialog's color is taken whether the dialog was confirmed or
    ''' cancelled.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ColorDialog1.ShowDialog()
        Me.m_FillColor = Me.ColorDialog1.Color
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.LightSteelBlue
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.Aquamarine
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.LemonChiffon
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.PaleTurquoise
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.LightSlateGray
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.m_FillColor = Color.MediumTurquoise
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.PageSetupDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each swatch sets the fill color and puts a resource image into PictureBox28, and the swatch
    ''' handlers below repeat this with other colors and resources. The two statements are
    ''' independent, as the reversed order in PictureBox4_Click shows.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.m_FillColor = Color.Green
        PictureBox28.Image = My.Resources._14
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.m_FillColor = Color.Lime
        PictureBox28.Image = My.Resources._16
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Me.m_FillColor = Color.Aqua
        PictureBox28.Image = My.Resources._17
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Me.m_FillColor = Color.DarkBlue
        PictureBox28.Image = My.Resources._18
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Me.m_FillColor = Color.Purple
        PictureBox28.Image = My.Resources._19
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Me.m_FillColor = Color.Fuchsia
        PictureBox28.Image = My.Resources._20
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Me.m_FillColor = Color.Wheat
        PictureBox28.Image = My.Resources._21
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Me.m_FillColor = Color.PaleTurquoise
        PictureBox28.Image = My.Resources._22
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Me.m_FillColor = Color.LightSlateGray
        PictureBox28.Image = My.Resources._23
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Me.m_FillColor = Color.MediumTurquoise
        PictureBox28.Image = My.Resources._24
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Me.m_FillColor = Color.Brown
        PictureBox28.Image = My.Resources._15
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.m_FillColor = Color.Red
        PictureBox28.Image = My.Resources._1
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox28.Image = My.Resources._2
        Me.m_FillColor = Color.Yellow
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        Me.m_FillColor = Color.Gray
        PictureBox28.Image = My.Resources._3
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Me.m_FillColor = Color.Silver
        PictureBox28.Image = My.Resources._4
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        Me.m_FillColor = Color.Teal
        PictureBox28.Image = My.Resources._5
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Me.m_FillColor = Color.Blue
        PictureBox28.Image = My.Resources._6
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        Me.m_FillColor = Color.Pink
        PictureBox28.Image = My.Resources._7
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        Me.m_FillColor = Color.DarkGreen
        PictureBox28.Image = My.Resources._8
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Me.m_FillColor = Color.LightSteelBlue
        PictureBox28.Image = My.Resources._9
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        Me.m_FillColor = Color.LemonChiffon
        PictureBox28.Image = My.Resources._11
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Me.m_FillColor = Color.Aquamarine
        PictureBox28.Image = My.Resources._10
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        Me.m_FillColor = Color.LightCoral
        PictureBox28.Image = My.Resources._12
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        Me.m_FillColor = Color.MidnightBlue
        PictureBox28.Image = My.Resources._13
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        Me.m_FillColor = Color.Sienna
        PictureBox28.Image = My.Resources._25
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        Me.m_FillColor = Color.Crimson
        PictureBox28.Image = My.Resources._26
    End Sub

    ''' <summary>
    ''' Loads a built-in picture into PicDisplay. m_FileName and the title are left as they were, so
    ''' Save still targets the last opened or saved file and Save As prefills that name.
    ''' </summary>
    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        PicDisplay.Image = My.Resources.ari
    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        PicDisplay.Image = My.Resources.ari__1_
    End Sub

    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        PicDisplay.Image = My.Resources.ari__2_
    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        PicDisplay.Image = My.Resources.ari__3_
    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        PicDisplay.Image = My.Resources.ari__4_
    End Sub

    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        PicDisplay.Image = My.Resources.ari__5_
    End Sub

    Private Sub PictureBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.Click
        PicDisplay.Image = My.Resources.ari__6_
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        PicDisplay.Image = My.Resources.ari__7_
    End Sub

    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        PicDisplay.Image = My.Resources.ari__8_
    End Sub

    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        PicDisplay.Image = My.Resources.ari__9_
    End Sub

    ''' <summary>
    ''' Like its neighbours, replaces the displayed picture outright, so fills made on the previous
    ''' picture are lost unless it was saved first.
    ''' </summary>
    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        PicDisplay.Image = My.Resources.ari__10_
    End Sub

    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        PicDisplay.Image = My.Resources.ari__11_
    End Sub

    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click
        PicDisplay.Image = My.Resources.ari__12_
    End Sub

    Private Sub PictureBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.Click
        PicDisplay.Image = My.Resources.ari__13_
    End Sub

    Private Sub PictureBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.Click
        PicDisplay.Image = My.Resources.ari__14_
    End Sub

    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click
        PicDisplay.Image = My.Resources.ari__15_
    End Sub

    Private Sub PictureBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox46.Click
        PicDisplay.Image = My.Resources.ari__16_
    End Sub

    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        PicDisplay.Image = My.Resources.ari__17_
    End Sub

    Private Sub PictureBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox48.Click
        PicDisplay.Image = My.Resources.ari__18_
    End Sub

    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click
        PicDisplay.Image = My.Resources.ari__19_
    End Sub

    Private Sub PictureBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox50.Click
        PicDisplay.Image = My.Resources.ari__20_
    End Sub

    Private Sub PictureBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.Click
        PicDisplay.Image = My.Resources.ari__21_
    End Sub

    Private Sub PictureBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox52.Click
        PicDisplay.Image = My.Resources.ari__22_
    End Sub

    Private Sub PictureBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.Click
        PicDisplay.Image = My.Resources.ari__23_
    End Sub

    Private Sub PictureBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox54.Click
        PicDisplay.Image = My.Resources.ari__24_
    End Sub

    Private Sub PictureBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.Click
        PicDisplay.Image = My.Resources.ari__25_
    End Sub

    Private Sub PictureBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox56.Click
        PicDisplay.Image = My.Resources.ari__26_
    End Sub

    Private Sub PictureBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox57.Click
        PicDisplay.Image = My.Resources.ari__27_
    End Sub

    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.Click
        PicDisplay.Image = My.Resources.ari__28_
    End Sub

    Private Sub PictureBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox59.Click
        PicDisplay.Image = My.Resources.ari__29_
    End Sub

    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.Click
        PicDisplay.Image = My.Resources.ari__30_
    End Sub

    Private Sub PictureBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.Click
        PicDisplay.Image = My.Resources.ari__31_
    End Sub

    Private Sub PictureBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox62.Click
        PicDisplay.Image = My.Resources.ari__32_
    End Sub

    Private Sub PictureBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.Click
        PicDisplay.Image = My.Resources.ari__33_
    End Sub

    Private Sub PictureBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.Click
        PicDisplay.Image = My.Resources.ari__34_
    End Sub

    Private Sub PictureBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.Click
        PicDisplay.Image = My.Resources.ari__35_
    End Sub

    Private Sub PictureBox66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox66.Click
        PicDisplay.Image = My.Resources.ari__36_
    End Sub

    Private Sub PictureBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox67.Click
        PicDisplay.Image = My.Resources.ari__37_
    End Sub

    Private Sub PictureBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox68.Click
        PicDisplay.Image = My.Resources.ari__38_
    End Sub

    Private Sub PictureBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox69.Click
        PicDisplay.Image = My.Resources.ari__39_
    End Sub

    ''' <summary>
    ''' Same steps as mnuFileSaveAs_Click, with the same filter string and index table; keep the two
    ''' in step when formats change. This copy is bound by its Handles clause to Button1.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fdSave As New SaveFileDialog
        Dim strExt As String
        fdSave.Filter = "Bitmap (*.bmp)|*.bmp|JPEG image (*.jpg)|*.jpg|Gif image (*.gif)|*.gif|Tif image (*.tif;*.tiff)|*.tif;*.tiff|PNG image (*.png)|*.png|Windows metafile (*.wmf)|*.wmf"
        fdSave.OverwritePrompt = True
        fdSave.FileName = System.IO.Path.GetFileNameWithoutExtension(m_FileName)

        strExt = LCase(System.IO.Path.GetExtension(m_FileName))
        If strExt = ".bmp" Then
            fdSave.FilterIndex = 1
        ElseIf strExt = ".jpg" Then
            fdSave.FilterIndex = 2
        ElseIf strExt = ".gif" Then
            fdSave.FilterIndex = 3
        ElseIf strExt = ".tif" Or strExt = ".tiff" Then
            fdSave.FilterIndex = 4
        ElseIf strExt = ".png" Then
            fdSave.FilterIndex = 5
        ElseIf strExt = ".wmf" Then
            fdSave.FilterIndex = 6
        End If

        If fdSave.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' Delete the existing file
        If IO.File.Exists(fdSave.FileName) Then
            Kill(fdSave.FileName)
        End If

        m_FileName = fdSave.FileName
        Select Case fdSave.FilterIndex
            Case 1
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Bmp)
            Case 2
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            Case 3
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Gif)
            Case 4
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Tiff)
            Case 5
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Png)
            Case 6
                Me.PicDisplay.Image.Save(m_FileName, System.Drawing.Imaging.ImageFormat.Wmf)
        End Select
        Me.Text = System.IO.Path.GetFileName(m_FileName)
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' RotateNoneFlipX mirrors the image left to right in place. Refresh is needed because
        ' changing the Image's pixels does not make the PictureBox repaint.
        PicDisplay.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
        PicDisplay.Refresh()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Rotate180FlipX is a vertical flip. Rotating 180 sends (x, y) to (w-1-x, h-1-y), and the
        ' X flip then sends it to (x, h-1-y), so in a 10×4 image pixel (2, 0) ends up at (2, 3).
        PicDisplay.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
        PicDisplay.Refresh()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Form2 here is Visual Basic's default instance, so repeated clicks show the same window
        ' while it is open.
        Form2.Show()
    End Sub
End Class
