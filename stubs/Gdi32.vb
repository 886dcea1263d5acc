' Stand-in for Windows' gdi32: the ten GDI functions that Form1.FloodFill calls, which Mono cannot
' load (it maps "gdi32" to libgdiplus, which exports none of them but BitBlt). A bitmap handle is a
' libgdiplus bitmap, as Mono's Bitmap.GetHbitmap and Image.FromHbitmap use them; device contexts
' and brushes are kept here under handles that this module hands out.
Imports System.Collections.Generic

Friend Module Gdi32

    Private Class DeviceContext
        Public Bitmap As IntPtr
        Public Brush As IntPtr
    End Class

    Private Const PixelFormat24bppRGB As Integer = &H21808
    Private Const CLR_INVALID As Integer = &HFFFFFFFF

    ' What a new DC holds until something else is selected: a 1×1 bitmap here and a white brush
    ' (stockBrush, made once brushes exists). Deleting them does nothing.
    Private ReadOnly stockBitmap As IntPtr = New Bitmap(1, 1).GetHbitmap()
    Private ReadOnly contexts As New Dictionary(Of IntPtr, DeviceContext)
    Friend ReadOnly brushes As New Dictionary(Of IntPtr, Integer)
    Friend ReadOnly bitmaps As New HashSet(Of IntPtr) From {stockBitmap}
    Private lastHandle As Integer
    Private ReadOnly stockBrush As IntPtr = CreateSolidBrush(&HFFFFFF)

    Private Declare Function GdipCreateBitmapFromScan0 Lib "gdiplus" (ByVal width As Integer, ByVal height As Integer, ByVal stride As Integer, ByVal format As Integer, ByVal scan0 As IntPtr, ByRef bitmap As IntPtr) As Integer
    Private Declare Function GdipBitmapGetPixel Lib "gdiplus" (ByVal bitmap As IntPtr, ByVal x As Integer, ByVal y As Integer, ByRef argb As Integer) As Integer
    Private Declare Function GdipBitmapSetPixel Lib "gdiplus" (ByVal bitmap As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal argb As Integer) As Integer
    Private Declare Function GdipDisposeImage Lib "gdiplus" (ByVal image As IntPtr) As Integer

    Private Function NewHandle() As IntPtr
        lastHandle += 1
        Return New IntPtr(lastHandle)
    End Function

    Public Function CreateCompatibleDC(ByVal hdc As IntPtr) As IntPtr
        CreateCompatibleDC = NewHandle()
        contexts.Add(CreateCompatibleDC, New DeviceContext With {.Bitmap = stockBitmap, .Brush = stockBrush})
    End Function

    ''' <summary>
    ''' Only the header is passed, with no colour table. That is enough for 24-bit bitmaps, which
    ''' need no palette.
    ''' Makes a 24-bit libgdiplus bitmap of the header's width and height. libgdiplus keeps its
    ''' pixels, so no pointer to them is handed out: lplpVoid is set to zero.
    ''' </summary>
    Public Function CreateDIBSection(ByVal hdc As IntPtr, ByRef pBitmapInfo As Form1.BITMAPINFOHEADER, ByVal un As Integer, ByRef lplpVoid As IntPtr, ByVal handle As Integer, ByVal dw As Integer) As IntPtr
        Dim bitmap As IntPtr
        lplpVoid = IntPtr.Zero
        If GdipCreateBitmapFromScan0(pBitmapInfo.biWidth, pBitmapInfo.biHeight, 0, PixelFormat24bppRGB, IntPtr.Zero, bitmap) <> 0 Then Return IntPtr.Zero
        bitmaps.Add(bitmap)
        Return bitmap
    End Function

    ''' <summary>
    ''' Copies the rectangle between the bitmaps selected into the two DCs (SRCCOPY, the only
    ''' operation FloodFill asks for); pixels outside either bitmap are left out.
    ''' </summary>
    Public Function BitBlt(ByVal hDestDC As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hSrcDC As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Integer
        Dim dest As DeviceContext = Nothing, source As DeviceContext = Nothing
        Dim argb As Integer
        If Not contexts.TryGetValue(hDestDC, dest) OrElse Not contexts.TryGetValue(hSrcDC, source) Then Return 0
        For row As Integer = 0 To nHeight - 1
            For col As Integer = 0 To nWidth - 1
                If GdipBitmapGetPixel(source.Bitmap, xSrc + col, ySrc + row, argb) = 0 Then
                    GdipBitmapSetPixel(dest.Bitmap, x + col, y + row, argb)
                End If
            Next
        Next
        Return 1
    End Function

    ''' <summary>
    ''' FLOODFILLSURFACE, the fill type FloodFill uses: paints every pixel 4-connected to (X, Y)
    ''' that has exactly crColor with the selected brush's colour.
    ''' </summary>
    Public Function ExtFloodFill(ByVal hdc As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal crColor As Integer, ByVal wFillType As Integer) As Integer
        Dim dc As DeviceContext = Nothing
        Dim brushColor As Integer
        Dim start As Integer = GetPixel(hdc, X, Y)
        If start = CLR_INVALID OrElse start <> crColor OrElse Not contexts.TryGetValue(hdc, dc) _
            OrElse Not brushes.TryGetValue(dc.Brush, brushColor) Then Return 0
        If brushColor = crColor Then Return 1

        Dim argb As Integer = ColorTranslator.FromOle(brushColor).ToArgb()
        Dim pending As New Stack(Of Point)
        pending.Push(New Point(X, Y))
        While pending.Count > 0
            Dim p As Point = pending.Pop()
            If GetPixel(hdc, p.X, p.Y) = crColor Then
                GdipBitmapSetPixel(dc.Bitmap, p.X, p.Y, argb)
                pending.Push(New Point(p.X + 1, p.Y))
                pending.Push(New Point(p.X - 1, p.Y))
                pending.Push(New Point(p.X, p.Y + 1))
                pending.Push(New Point(p.X, p.Y - 1))
            End If
        End While
        Return 1
    End Function

    Public Function CreateSolidBrush(ByVal crColor As Integer) As IntPtr
        CreateSolidBrush = NewHandle()
        brushes.Add(CreateSolidBrush, crColor)
    End Function

    ''' <summary>
    ''' The COLORREF (&amp;H00BBGGRR) at a point of the DC's bitmap, or CLR_INVALID outside it.
    ''' </summary>
    Public Function GetPixel(ByVal hdc As IntPtr, ByVal X As Integer, ByVal Y As Integer) As Integer
        Dim dc As DeviceContext = Nothing
        Dim argb As Integer
        If contexts.TryGetValue(hdc, dc) AndAlso GdipBitmapGetPixel(dc.Bitmap, X, Y, argb) = 0 Then
            Return ColorTranslator.ToOle(Color.FromArgb(argb))
        End If
        Return CLR_INVALID
    End Function

    ''' <summary>
    ''' Puts a brush or a bitmap into the DC and returns the one of that kind it replaces. A handle
    ''' that this module did not hand out is a bitmap from Bitmap.GetHbitmap. A handle that is no
    ''' longer valid changes nothing and answers zero.
    ''' </summary>
    Public Function SelectObject(ByVal hdc As IntPtr, ByVal hObject As IntPtr) As IntPtr
        Dim dc As DeviceContext = Nothing
        If Not contexts.TryGetValue(hdc, dc) Then Return IntPtr.Zero
        If brushes.ContainsKey(hObject) Then
            SelectObject = dc.Brush
            dc.Brush = hObject
        ElseIf hObject.ToInt64() > lastHandle Then
            bitmaps.Add(hObject)
            SelectObject = dc.Bitmap
            dc.Bitmap = hObject
        End If
    End Function

    ''' <summary>
    ''' Frees a brush or a bitmap; one that is selected into a DC, or a handle that is not (or no
    ''' longer) valid, answers zero.
    ''' </summary>
    Public Function DeleteObject(ByVal hObject As IntPtr) As Integer
        If hObject = stockBrush OrElse hObject = stockBitmap Then Return 1
        For Each dc As DeviceContext In contexts.Values
            If dc.Bitmap = hObject OrElse dc.Brush = hObject Then Return 0
        Next
        If brushes.Remove(hObject) Then Return 1
        If bitmaps.Remove(hObject) Then
            GdipDisposeImage(hObject)
            Return 1
        End If
        Return 0
    End Function

    Public Function DeleteDC(ByVal hdc As IntPtr) As Integer
        Return If(contexts.Remove(hdc), 1, 0)
    End Function

    ''' <summary>
    ''' Nothing is queued: every call above has done its work when it returns.
    ''' </summary>
    Public Function GdiFlush() As Integer
        Return 1
    End Function
End Module
